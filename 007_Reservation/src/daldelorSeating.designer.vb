Partial Class daldelorSeating
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorSeating))
        Me.SeatingDS = New Reservation.SeatingDS
        Me.SeatingDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.ReservationPassengerView = New System.Data.DataView
        Me.HeadCountContView = New System.Data.DataView
        Me.ReservationDetailContView = New System.Data.DataView
        Me.ProgramView = New System.Data.DataView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cbTransCont = New System.Windows.Forms.ComboBox
        Me.TransportContView = New System.Data.DataView
        Me.lbTransportStationTo = New System.Windows.Forms.Label
        Me.lbTransportStationFrom = New System.Windows.Forms.Label
        Me.cbTransstation_NameTo = New System.Windows.Forms.ComboBox
        Me.TransportStationToView = New System.Data.DataView
        Me.cbTransstation_NameFrom = New System.Windows.Forms.ComboBox
        Me.TransportStationFromView = New System.Data.DataView
        Me.cbTransline_Name = New System.Windows.Forms.ComboBox
        Me.TransportLineView = New System.Data.DataView
        Me.lbTransportStation = New System.Windows.Forms.Label
        Me.lbTransportLine = New System.Windows.Forms.Label
        Me.cbBusType_Name = New System.Windows.Forms.ComboBox
        Me.BusTypeView = New System.Data.DataView
        Me.deRes_DateTo = New C1.Win.C1Input.C1DateEdit
        Me.ReservationView = New System.Data.DataView
        Me.deRes_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.tbProgram_Name = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbRespass_Name = New System.Windows.Forms.ComboBox
        Me.BusMapView = New System.Data.DataView
        Me.tbBusSeat = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cbBusmap_Name = New System.Windows.Forms.ComboBox
        Me.dgBusSeat = New System.Windows.Forms.DataGrid
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cbUpperBusmap_Name = New System.Windows.Forms.ComboBox
        Me.BusMapUpperView = New System.Data.DataView
        Me.dgBusSeatUpper = New System.Windows.Forms.DataGrid
        Me.BusTypeDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeatingDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationPassengerView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadCountContView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationDetailContView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TransportContView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransportStationToView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransportStationFromView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransportLineView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusTypeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRes_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRes_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusMapView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbBusSeat.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgBusSeat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.BusMapUpperView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgBusSeatUpper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.SeatingDS.istBusType1
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'SeatingDS
        '
        Me.SeatingDS.DataSetName = "SeatingDS"
        Me.SeatingDS.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'SeatingDA
        '
        Me.SeatingDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.SeatingDA.InsertCommand = Me.SqlInsertCommand1
        Me.SeatingDA.SelectCommand = Me.SqlSelectCommand1
        Me.SeatingDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istSeat", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("seat_UniId", "seat_UniId"), New System.Data.Common.DataColumnMapping("seat_SysActive", "seat_SysActive"), New System.Data.Common.DataColumnMapping("seat_respass_UniId", "seat_respass_UniId"), New System.Data.Common.DataColumnMapping("seat_transstage_UniId", "seat_transstage_UniId"), New System.Data.Common.DataColumnMapping("seat_busmap_UniId", "seat_busmap_UniId"), New System.Data.Common.DataColumnMapping("seat_transcont_UniId", "seat_transcont_UniId")})})
        Me.SeatingDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istSeatSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_seat_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "seat_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istSeatSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_SysActive", System.Data.SqlDbType.Bit, 1, "seat_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_respass_UniId", System.Data.SqlDbType.Int, 4, "seat_respass_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_busmap_UniId", System.Data.SqlDbType.Int, 4, "seat_busmap_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_headcont_UniId", System.Data.SqlDbType.Int, 4, "seat_headcont_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_transcont_UniId", System.Data.SqlDbType.Int, 4, "seat_transcont_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_transstage_UniId", System.Data.SqlDbType.Int, 4, "seat_transstage_UniId"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istSeatSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istSeatSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_SysActive", System.Data.SqlDbType.Bit, 1, "seat_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_respass_UniId", System.Data.SqlDbType.Int, 4, "seat_respass_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_busmap_UniId", System.Data.SqlDbType.Int, 4, "seat_busmap_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_seat_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "seat_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_UniId", System.Data.SqlDbType.Int, 4, "seat_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_headcont_UniId", System.Data.SqlDbType.Int, 4, "seat_headcont_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_transcont_UniId", System.Data.SqlDbType.Int, 4, "seat_transcont_UniId"))
        '
        'ReservationPassengerView
        '
        Me.ReservationPassengerView.Sort = "respass_UniId"
        Me.ReservationPassengerView.Table = Me.SeatingDS.istReservationPassenger
        '
        'HeadCountContView
        '
        Me.HeadCountContView.Table = Me.SeatingDS.istHeadcountCont
        '
        'ReservationDetailContView
        '
        Me.ReservationDetailContView.Table = Me.SeatingDS.istReservationDetailCont
        '
        'ProgramView
        '
        Me.ProgramView.Table = Me.SeatingDS.istProgram
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbTransCont)
        Me.GroupBox1.Controls.Add(Me.lbTransportStationTo)
        Me.GroupBox1.Controls.Add(Me.lbTransportStationFrom)
        Me.GroupBox1.Controls.Add(Me.cbTransstation_NameTo)
        Me.GroupBox1.Controls.Add(Me.cbTransstation_NameFrom)
        Me.GroupBox1.Controls.Add(Me.cbTransline_Name)
        Me.GroupBox1.Controls.Add(Me.lbTransportStation)
        Me.GroupBox1.Controls.Add(Me.lbTransportLine)
        Me.GroupBox1.Controls.Add(Me.cbBusType_Name)
        Me.GroupBox1.Controls.Add(Me.deRes_DateTo)
        Me.GroupBox1.Controls.Add(Me.deRes_DateFrom)
        Me.GroupBox1.Controls.Add(Me.tbProgram_Name)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cbRespass_Name)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1034, 120)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "CONTAINER"
        '
        'cbTransCont
        '
        Me.cbTransCont.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cbTransCont.DataSource = Me.TransportContView
        Me.cbTransCont.DisplayMember = "transcont_Name"
        Me.cbTransCont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransCont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cbTransCont.Location = New System.Drawing.Point(296, 40)
        Me.cbTransCont.Name = "cbTransCont"
        Me.cbTransCont.Size = New System.Drawing.Size(280, 21)
        Me.cbTransCont.TabIndex = 42
        Me.cbTransCont.Tag = "CONTROL"
        Me.cbTransCont.ValueMember = "transcont_UniId"
        '
        'TransportContView
        '
        Me.TransportContView.Table = Me.SeatingDS.istTransportCont
        '
        'lbTransportStationTo
        '
        Me.lbTransportStationTo.Location = New System.Drawing.Point(576, 64)
        Me.lbTransportStationTo.Name = "lbTransportStationTo"
        Me.lbTransportStationTo.Size = New System.Drawing.Size(24, 16)
        Me.lbTransportStationTo.TabIndex = 41
        Me.lbTransportStationTo.Text = "-ig"
        Me.lbTransportStationTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTransportStationFrom
        '
        Me.lbTransportStationFrom.Location = New System.Drawing.Point(296, 64)
        Me.lbTransportStationFrom.Name = "lbTransportStationFrom"
        Me.lbTransportStationFrom.Size = New System.Drawing.Size(24, 16)
        Me.lbTransportStationFrom.TabIndex = 40
        Me.lbTransportStationFrom.Text = "-tól"
        Me.lbTransportStationFrom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbTransstation_NameTo
        '
        Me.cbTransstation_NameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cbTransstation_NameTo.DataSource = Me.TransportStationToView
        Me.cbTransstation_NameTo.DisplayMember = "transstation_Name"
        Me.cbTransstation_NameTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransstation_NameTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cbTransstation_NameTo.Location = New System.Drawing.Point(320, 64)
        Me.cbTransstation_NameTo.Name = "cbTransstation_NameTo"
        Me.cbTransstation_NameTo.Size = New System.Drawing.Size(256, 21)
        Me.cbTransstation_NameTo.TabIndex = 39
        Me.cbTransstation_NameTo.Tag = ""
        Me.cbTransstation_NameTo.ValueMember = "transstation_UniId"
        '
        'TransportStationToView
        '
        Me.TransportStationToView.Table = Me.SeatingDS.istTransportStation
        '
        'cbTransstation_NameFrom
        '
        Me.cbTransstation_NameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cbTransstation_NameFrom.DataSource = Me.TransportStationFromView
        Me.cbTransstation_NameFrom.DisplayMember = "transstation_Name"
        Me.cbTransstation_NameFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransstation_NameFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cbTransstation_NameFrom.Location = New System.Drawing.Point(72, 64)
        Me.cbTransstation_NameFrom.Name = "cbTransstation_NameFrom"
        Me.cbTransstation_NameFrom.Size = New System.Drawing.Size(224, 21)
        Me.cbTransstation_NameFrom.TabIndex = 38
        Me.cbTransstation_NameFrom.Tag = ""
        Me.cbTransstation_NameFrom.ValueMember = "transstation_UniId"
        '
        'TransportStationFromView
        '
        Me.TransportStationFromView.Table = Me.SeatingDS.istTransportStation
        '
        'cbTransline_Name
        '
        Me.cbTransline_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cbTransline_Name.DataSource = Me.TransportLineView
        Me.cbTransline_Name.DisplayMember = "transline_Name"
        Me.cbTransline_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransline_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cbTransline_Name.Location = New System.Drawing.Point(72, 40)
        Me.cbTransline_Name.Name = "cbTransline_Name"
        Me.cbTransline_Name.Size = New System.Drawing.Size(224, 21)
        Me.cbTransline_Name.TabIndex = 37
        Me.cbTransline_Name.Tag = "CONTROL"
        Me.cbTransline_Name.ValueMember = "transline_UniId"
        '
        'TransportLineView
        '
        Me.TransportLineView.Sort = "transline_Name"
        Me.TransportLineView.Table = Me.SeatingDS.istTransportLine
        '
        'lbTransportStation
        '
        Me.lbTransportStation.Location = New System.Drawing.Point(8, 64)
        Me.lbTransportStation.Name = "lbTransportStation"
        Me.lbTransportStation.Size = New System.Drawing.Size(64, 16)
        Me.lbTransportStation.TabIndex = 36
        Me.lbTransportStation.Text = "Megállók:"
        '
        'lbTransportLine
        '
        Me.lbTransportLine.Location = New System.Drawing.Point(8, 40)
        Me.lbTransportLine.Name = "lbTransportLine"
        Me.lbTransportLine.Size = New System.Drawing.Size(48, 16)
        Me.lbTransportLine.TabIndex = 35
        Me.lbTransportLine.Text = "Járat:"
        '
        'cbBusType_Name
        '
        Me.cbBusType_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cbBusType_Name.DataSource = Me.BusTypeView
        Me.cbBusType_Name.DisplayMember = "bustype_Name"
        Me.cbBusType_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBusType_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cbBusType_Name.Location = New System.Drawing.Point(72, 16)
        Me.cbBusType_Name.Name = "cbBusType_Name"
        Me.cbBusType_Name.Size = New System.Drawing.Size(504, 21)
        Me.cbBusType_Name.TabIndex = 34
        Me.cbBusType_Name.Tag = "CONTROL"
        Me.cbBusType_Name.ValueMember = "bustype_UniId"
        '
        'BusTypeView
        '
        Me.BusTypeView.Table = Me.SeatingDS.istBusType
        '
        'deRes_DateTo
        '
        Me.deRes_DateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.deRes_DateTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationView, "res_DateTo"))
        Me.deRes_DateTo.DisplayFormat.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.deRes_DateTo.DisplayFormat.Inherit = C1.Win.C1Input.FormatInfoInheritFlags.None
        Me.deRes_DateTo.Enabled = False
        Me.deRes_DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deRes_DateTo.Location = New System.Drawing.Point(856, 40)
        Me.deRes_DateTo.Name = "deRes_DateTo"
        Me.deRes_DateTo.Size = New System.Drawing.Size(168, 20)
        Me.deRes_DateTo.TabIndex = 33
        Me.deRes_DateTo.Tag = Nothing
        Me.deRes_DateTo.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        '
        'ReservationView
        '
        Me.ReservationView.Table = Me.SeatingDS.istReservation
        '
        'deRes_DateFrom
        '
        Me.deRes_DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.deRes_DateFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReservationView, "res_DateFrom"))
        Me.deRes_DateFrom.DisplayFormat.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.deRes_DateFrom.DisplayFormat.Inherit = C1.Win.C1Input.FormatInfoInheritFlags.None
        Me.deRes_DateFrom.Enabled = False
        Me.deRes_DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deRes_DateFrom.Location = New System.Drawing.Point(672, 40)
        Me.deRes_DateFrom.Name = "deRes_DateFrom"
        Me.deRes_DateFrom.Size = New System.Drawing.Size(168, 20)
        Me.deRes_DateFrom.TabIndex = 32
        Me.deRes_DateFrom.Tag = Nothing
        Me.deRes_DateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        '
        'tbProgram_Name
        '
        Me.tbProgram_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.tbProgram_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProgramView, "prog_Name"))
        Me.tbProgram_Name.Enabled = False
        Me.tbProgram_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tbProgram_Name.Location = New System.Drawing.Point(672, 16)
        Me.tbProgram_Name.Name = "tbProgram_Name"
        Me.tbProgram_Name.Size = New System.Drawing.Size(352, 20)
        Me.tbProgram_Name.TabIndex = 29
        Me.tbProgram_Name.Tag = ""
        Me.tbProgram_Name.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Busz:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(600, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Utazás ideje:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3.Location = New System.Drawing.Point(840, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "-"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(616, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Program:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Utasnév:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbRespass_Name
        '
        Me.cbRespass_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cbRespass_Name.DataSource = Me.ReservationPassengerView
        Me.cbRespass_Name.DisplayMember = "respass_Name"
        Me.cbRespass_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRespass_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cbRespass_Name.Location = New System.Drawing.Point(72, 88)
        Me.cbRespass_Name.Name = "cbRespass_Name"
        Me.cbRespass_Name.Size = New System.Drawing.Size(504, 21)
        Me.cbRespass_Name.TabIndex = 20
        Me.cbRespass_Name.Tag = ""
        Me.cbRespass_Name.ValueMember = "respass_UniId"
        '
        'BusMapView
        '
        Me.BusMapView.RowFilter = "busmap_Name<>''"
        Me.BusMapView.Sort = "busmap_UniId"
        Me.BusMapView.Table = Me.SeatingDS.istBusMap
        '
        'tbBusSeat
        '
        Me.tbBusSeat.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tbBusSeat.Controls.Add(Me.TabPage1)
        Me.tbBusSeat.Controls.Add(Me.TabPage2)
        Me.tbBusSeat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tbBusSeat.Location = New System.Drawing.Point(0, 127)
        Me.tbBusSeat.Name = "tbBusSeat"
        Me.tbBusSeat.SelectedIndex = 0
        Me.tbBusSeat.Size = New System.Drawing.Size(1034, 384)
        Me.tbBusSeat.TabIndex = 24
        Me.tbBusSeat.Tag = "CONTAINER"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.cbBusmap_Name)
        Me.TabPage1.Controls.Add(Me.dgBusSeat)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1026, 358)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "CONTAINER"
        Me.TabPage1.Text = "Alsószint"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(528, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(480, 16)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Jobb oldal"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(240, 16)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Bal oldal"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Üléshely száma:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbBusmap_Name
        '
        Me.cbBusmap_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cbBusmap_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReservationPassengerView, "respass_UniId"))
        Me.cbBusmap_Name.DataSource = Me.BusMapView
        Me.cbBusmap_Name.DisplayMember = "busmap_Name"
        Me.cbBusmap_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBusmap_Name.Enabled = False
        Me.cbBusmap_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cbBusmap_Name.Location = New System.Drawing.Point(96, 8)
        Me.cbBusmap_Name.Name = "cbBusmap_Name"
        Me.cbBusmap_Name.Size = New System.Drawing.Size(88, 21)
        Me.cbBusmap_Name.TabIndex = 32
        Me.cbBusmap_Name.Tag = "INPUT"
        Me.cbBusmap_Name.ValueMember = "busmap_UniId"
        '
        'dgBusSeat
        '
        Me.dgBusSeat.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.dgBusSeat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.dgBusSeat.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.dgBusSeat.CaptionVisible = False
        Me.dgBusSeat.ColumnHeadersVisible = False
        Me.dgBusSeat.DataMember = ""
        Me.dgBusSeat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgBusSeat.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgBusSeat.Location = New System.Drawing.Point(0, 62)
        Me.dgBusSeat.Name = "dgBusSeat"
        Me.dgBusSeat.PreferredColumnWidth = 200
        Me.dgBusSeat.ReadOnly = True
        Me.dgBusSeat.RowHeadersVisible = False
        Me.dgBusSeat.Size = New System.Drawing.Size(1026, 296)
        Me.dgBusSeat.TabIndex = 6
        Me.dgBusSeat.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.cbUpperBusmap_Name)
        Me.TabPage2.Controls.Add(Me.dgBusSeatUpper)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1026, 358)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "CONTAINER"
        Me.TabPage2.Text = "Emelet"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(528, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(480, 16)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Jobb oldal"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(240, 16)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Bal oldal"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "Üléshely száma:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbUpperBusmap_Name
        '
        Me.cbUpperBusmap_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cbUpperBusmap_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReservationPassengerView, "respass_UniId"))
        Me.cbUpperBusmap_Name.DataSource = Me.BusMapUpperView
        Me.cbUpperBusmap_Name.DisplayMember = "busmap_Name"
        Me.cbUpperBusmap_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUpperBusmap_Name.Enabled = False
        Me.cbUpperBusmap_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cbUpperBusmap_Name.Location = New System.Drawing.Point(96, 8)
        Me.cbUpperBusmap_Name.Name = "cbUpperBusmap_Name"
        Me.cbUpperBusmap_Name.Size = New System.Drawing.Size(88, 21)
        Me.cbUpperBusmap_Name.TabIndex = 34
        Me.cbUpperBusmap_Name.Tag = "INPUT"
        Me.cbUpperBusmap_Name.ValueMember = "busmap_UniId"
        '
        'BusMapUpperView
        '
        Me.BusMapUpperView.RowFilter = "busmap_Name<>''"
        Me.BusMapUpperView.Sort = "busmap_UniId"
        Me.BusMapUpperView.Table = Me.SeatingDS.istBusMapUpper
        '
        'dgBusSeatUpper
        '
        Me.dgBusSeatUpper.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.dgBusSeatUpper.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.dgBusSeatUpper.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.dgBusSeatUpper.CaptionVisible = False
        Me.dgBusSeatUpper.ColumnHeadersVisible = False
        Me.dgBusSeatUpper.DataMember = ""
        Me.dgBusSeatUpper.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgBusSeatUpper.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgBusSeatUpper.Location = New System.Drawing.Point(0, 61)
        Me.dgBusSeatUpper.Name = "dgBusSeatUpper"
        Me.dgBusSeatUpper.PreferredColumnWidth = 200
        Me.dgBusSeatUpper.ReadOnly = True
        Me.dgBusSeatUpper.RowHeadersVisible = False
        Me.dgBusSeatUpper.Size = New System.Drawing.Size(1026, 297)
        Me.dgBusSeatUpper.TabIndex = 7
        Me.dgBusSeatUpper.TabStop = False
        '
        'BusTypeDA
        '
        Me.BusTypeDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.BusTypeDA.InsertCommand = Me.SqlInsertCommand2
        Me.BusTypeDA.SelectCommand = Me.SqlSelectCommand2
        Me.BusTypeDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istBusType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("bustype_UniId", "bustype_UniId"), New System.Data.Common.DataColumnMapping("bustype_SysActive", "bustype_SysActive"), New System.Data.Common.DataColumnMapping("bustype_UpperDeck", "bustype_UpperDeck"), New System.Data.Common.DataColumnMapping("bustype_lower_UniId", "bustype_lower_UniId"), New System.Data.Common.DataColumnMapping("bustype_Name", "bustype_Name"), New System.Data.Common.DataColumnMapping("bustype_Rows", "bustype_Rows"), New System.Data.Common.DataColumnMapping("bustype_Cols", "bustype_Cols"), New System.Data.Common.DataColumnMapping("bustype_MaxSpace", "bustype_MaxSpace")})})
        Me.BusTypeDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "DELETE FROM istBusType WHERE (bustype_UniId = @Original_bustype_UniId)"
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_bustype_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bustype_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "INSERT INTO istBusType(bustype_SysActive, bustype_UpperDeck, bustype_lower_UniId," & _
        " bustype_Name, bustype_Rows, bustype_Cols, bustype_MaxSpace) VALUES (@bustype_Sy" & _
        "sActive, @bustype_UpperDeck, @bustype_lower_UniId, @bustype_Name, @bustype_Rows," & _
        " @bustype_Cols, @bustype_MaxSpace); SELECT bustype_UniId, bustype_SysActive, bus" & _
        "type_UpperDeck, bustype_lower_UniId, bustype_Name, bustype_Rows, bustype_Cols, b" & _
        "ustype_MaxSpace FROM istBusType WHERE (bustype_UniId = @@IDENTITY)"
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_SysActive", System.Data.SqlDbType.Bit, 1, "bustype_SysActive"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_UpperDeck", System.Data.SqlDbType.Bit, 1, "bustype_UpperDeck"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_lower_UniId", System.Data.SqlDbType.Int, 4, "bustype_lower_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_Name", System.Data.SqlDbType.NVarChar, 100, "bustype_Name"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_Rows", System.Data.SqlDbType.Int, 4, "bustype_Rows"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_Cols", System.Data.SqlDbType.Int, 4, "bustype_Cols"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_MaxSpace", System.Data.SqlDbType.Int, 4, "bustype_MaxSpace"))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "SELECT bustype_UniId, bustype_SysActive, bustype_UpperDeck, bustype_lower_UniId," & _
        " bustype_Name, bustype_Rows, bustype_Cols, bustype_MaxSpace FROM istBusType"
        Me.SqlSelectCommand2.Connection = Me.Connection
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "UPDATE istBusType SET bustype_SysActive = @bustype_SysActive, bustype_UpperDeck =" & _
        " @bustype_UpperDeck, bustype_lower_UniId = @bustype_lower_UniId, bustype_Name = " & _
        "@bustype_Name, bustype_Rows = @bustype_Rows, bustype_Cols = @bustype_Cols, busty" & _
        "pe_MaxSpace = @bustype_MaxSpace WHERE (bustype_UniId = @Original_bustype_UniId);" & _
        " SELECT bustype_UniId, bustype_SysActive, bustype_UpperDeck, bustype_lower_UniId" & _
        ", bustype_Name, bustype_Rows, bustype_Cols, bustype_MaxSpace FROM istBusType WHE" & _
        "RE (bustype_UniId = @bustype_UniId)"
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_SysActive", System.Data.SqlDbType.Bit, 1, "bustype_SysActive"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_UpperDeck", System.Data.SqlDbType.Bit, 1, "bustype_UpperDeck"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_lower_UniId", System.Data.SqlDbType.Int, 4, "bustype_lower_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_Name", System.Data.SqlDbType.NVarChar, 100, "bustype_Name"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_Rows", System.Data.SqlDbType.Int, 4, "bustype_Rows"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_Cols", System.Data.SqlDbType.Int, 4, "bustype_Cols"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_MaxSpace", System.Data.SqlDbType.Int, 4, "bustype_MaxSpace"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_bustype_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bustype_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bustype_UniId", System.Data.SqlDbType.Int, 4, "bustype_UniId"))
        '
        'daldelorSeating
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1034, 511)
        Me.Controls.Add(Me.tbBusSeat)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "daldelorSeating"
        Me.Text = "Buszülésrend"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.tbBusSeat, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeatingDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationPassengerView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadCountContView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationDetailContView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TransportContView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransportStationToView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransportStationFromView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransportLineView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusTypeView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRes_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRes_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusMapView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbBusSeat.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.dgBusSeat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.BusMapUpperView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgBusSeatUpper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents SeatingDS As Reservation.SeatingDS
    Friend WithEvents SeatingDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents ReservationPassengerView As System.Data.DataView
    Friend WithEvents HeadCountContView As System.Data.DataView
    Friend WithEvents ReservationDetailContView As System.Data.DataView
    Friend WithEvents ProgramView As System.Data.DataView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbProgram_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbRespass_Name As System.Windows.Forms.ComboBox
    Friend WithEvents BusMapView As System.Data.DataView
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents BusTypeView As System.Data.DataView
    Friend WithEvents dgBusSeatUpper As System.Windows.Forms.DataGrid
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbBusSeat As System.Windows.Forms.TabControl
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BusMapUpperView As System.Data.DataView
    Friend WithEvents cbBusmap_Name As System.Windows.Forms.ComboBox
    Friend WithEvents cbUpperBusmap_Name As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cbBusType_Name As System.Windows.Forms.ComboBox
    Friend WithEvents deRes_DateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents deRes_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents ReservationView As System.Data.DataView
    Friend WithEvents cbTransline_Name As System.Windows.Forms.ComboBox
    Friend WithEvents TransportLineView As System.Data.DataView
    Friend WithEvents cbTransstation_NameTo As System.Windows.Forms.ComboBox
    Friend WithEvents cbTransstation_NameFrom As System.Windows.Forms.ComboBox
    Friend WithEvents dgBusSeat As System.Windows.Forms.DataGrid
    Friend WithEvents TransportStationToView As System.Data.DataView
    Friend WithEvents TransportStationFromView As System.Data.DataView
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents BusTypeDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents lbTransportStationTo As System.Windows.Forms.Label
    Friend WithEvents lbTransportStationFrom As System.Windows.Forms.Label
    Friend WithEvents lbTransportStation As System.Windows.Forms.Label
    Friend WithEvents lbTransportLine As System.Windows.Forms.Label
    Friend WithEvents TransportContView As System.Data.DataView
    Friend WithEvents cbTransCont As System.Windows.Forms.ComboBox

End Class
