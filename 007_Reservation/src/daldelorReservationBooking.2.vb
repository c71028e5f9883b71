Partial Public Class daldelorReservationBooking
    Inherits CaltaVik.DataForm


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorReservationBooking))
        Me.DataGrid2 = New System.Windows.Forms.DataGrid
        Me.TransContBack = New System.Data.DataView
        Me.ReservationBookingDS = New Reservation.ReservationBookingDS
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridBoolColumn2 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.TransContThere = New System.Data.DataView
        Me.DataGridTableStyle6 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn21 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn22 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.SelectedRoomGrid = New System.Windows.Forms.DataGrid
        Me.SelectedRoomView = New System.Data.DataView
        Me.DataGridTableStyle5 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn24 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn23 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn12 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn20 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.AccomContView = New System.Data.DataView
        Me.Accom_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.Accom_DateTo = New C1.Win.C1Input.C1DateEdit
        Me.BookingBTN = New System.Windows.Forms.Button
        Me.BackBTN = New System.Windows.Forms.Button
        Me.AccomContGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle4 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridBoolColumn5 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn16 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn19 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn15 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn18 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn17 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label41 = New System.Windows.Forms.Label
        Me.Search_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.Program_UniId = New System.Windows.Forms.ComboBox
        Me.ProgramView = New System.Data.DataView
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProgramType_UniId = New System.Windows.Forms.ComboBox
        Me.ProgramTypeView = New System.Data.DataView
        Me.Catalog_UniId = New System.Windows.Forms.ComboBox
        Me.CatalogView = New System.Data.DataView
        Me.Organizer_TechId = New System.Windows.Forms.ComboBox
        Me.TourOperatorView = New System.Data.DataView
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.AccomodationType_UniId = New System.Windows.Forms.ComboBox
        Me.AccomTypeView = New System.Data.DataView
        Me.Label5 = New System.Windows.Forms.Label
        Me.Region_UniId = New System.Windows.Forms.ComboBox
        Me.RegionView = New System.Data.DataView
        Me.Infants = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Children = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.Adults = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.DiffrenceTo = New System.Windows.Forms.NumericUpDown
        Me.Search_Days = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.DiffrenceFrom = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.NextBTN = New System.Windows.Forms.Button
        Me.SearchPNL = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Currency_UniId = New System.Windows.Forms.ComboBox
        Me.ReSeller_TechId = New System.Windows.Forms.ComboBox
        Me.SalesView = New System.Data.DataView
        Me.Label23 = New System.Windows.Forms.Label
        Me.AccomSelected = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TransportDirection_UniId = New System.Windows.Forms.ComboBox
        Me.TransportType_UniId = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.AccomView = New System.Data.DataView
        Me.TransportPNL = New System.Windows.Forms.Panel
        Me.DateToInterval = New System.Windows.Forms.TextBox
        Me.DateFromInterval = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TransportDirection_UniId_Info = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.AccomodationPNL = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Accom_Days = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.AccomodationGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridBoolColumn3 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn13 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn14 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Category = New System.Windows.Forms.ComboBox
        Me.RoomOptionPanel = New System.Windows.Forms.Panel
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.SetChildren = New System.Windows.Forms.NumericUpDown
        Me.SetAdults = New System.Windows.Forms.NumericUpDown
        Me.c_resdet_Name = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.BirthDate = New C1.Win.C1Input.C1DateEdit
        Me.BirthDateGrid = New System.Windows.Forms.DataGrid
        Me.BirthDateView = New System.Data.DataView
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.AddBtn = New System.Windows.Forms.Button
        Me.DelBtn = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.C1DateEdit1 = New C1.Win.C1Input.C1DateEdit
        Me.C1DateEdit2 = New C1.Win.C1Input.C1DateEdit
        Me.Label27 = New System.Windows.Forms.Label
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransContBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationBookingDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransContThere, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectedRoomGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectedRoomView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccomContView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Accom_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Accom_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccomContGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Search_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramTypeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatalogView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TourOperatorView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccomTypeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegionView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Infants, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Children, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Adults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiffrenceTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Search_Days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiffrenceFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SearchPNL.SuspendLayout()
        CType(Me.SalesView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccomView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransportPNL.SuspendLayout()
        Me.AccomodationPNL.SuspendLayout()
        CType(Me.AccomodationGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RoomOptionPanel.SuspendLayout()
        CType(Me.SetChildren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetAdults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.BirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirthDateGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirthDateView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DateEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'DataGrid2
        '
        Me.DataGrid2.AccessibleDescription = resources.GetString("DataGrid2.AccessibleDescription")
        Me.DataGrid2.AccessibleName = resources.GetString("DataGrid2.AccessibleName")
        Me.DataGrid2.AllowSorting = False
        Me.DataGrid2.Anchor = CType(resources.GetObject("DataGrid2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DataGrid2.BackgroundImage = CType(resources.GetObject("DataGrid2.BackgroundImage"), System.Drawing.Image)
        Me.DataGrid2.CaptionFont = CType(resources.GetObject("DataGrid2.CaptionFont"), System.Drawing.Font)
        Me.DataGrid2.CaptionForeColor = System.Drawing.SystemColors.Info
        Me.DataGrid2.CaptionText = resources.GetString("DataGrid2.CaptionText")
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.DataSource = Me.TransContBack
        Me.DataGrid2.Dock = CType(resources.GetObject("DataGrid2.Dock"), System.Windows.Forms.DockStyle)
        Me.DataGrid2.Enabled = CType(resources.GetObject("DataGrid2.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.DataGrid2, resources.GetString("DataGrid2.Error"))
        Me.DataGrid2.Font = CType(resources.GetObject("DataGrid2.Font"), System.Drawing.Font)
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.DataGrid2, CType(resources.GetObject("DataGrid2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.DataGrid2, CType(resources.GetObject("DataGrid2.IconPadding"), Integer))
        Me.DataGrid2.ImeMode = CType(resources.GetObject("DataGrid2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DataGrid2.Location = CType(resources.GetObject("DataGrid2.Location"), System.Drawing.Point)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.RightToLeft = CType(resources.GetObject("DataGrid2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DataGrid2.RowHeaderWidth = 15
        Me.DataGrid2.Size = CType(resources.GetObject("DataGrid2.Size"), System.Drawing.Size)
        Me.DataGrid2.TabIndex = CType(resources.GetObject("DataGrid2.TabIndex"), Integer)
        Me.DataGrid2.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        Me.DataGrid2.Visible = CType(resources.GetObject("DataGrid2.Visible"), Boolean)
        '
        'TransContBack
        '
        Me.TransContBack.AllowDelete = False
        Me.TransContBack.AllowNew = False
        Me.TransContBack.ApplyDefaultSort = True
        Me.TransContBack.RowFilter = "transline_Back = 1"
        Me.TransContBack.Sort = "transcont_DateTimeFrom"
        Me.TransContBack.Table = Me.ReservationBookingDS.istTransportCont
        '
        'ReservationBookingDS
        '
        Me.ReservationBookingDS.DataSetName = "ReservationBookingDS"
        Me.ReservationBookingDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'DataGridTableStyle2
        '
        Me.DataGridTableStyle2.AllowSorting = False
        Me.DataGridTableStyle2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.DataGridTableStyle2.DataGrid = Me.DataGrid2
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridBoolColumn2, Me.DataGridTextBoxColumn7, Me.DataGridTextBoxColumn8, Me.DataGridTextBoxColumn9, Me.DataGridTextBoxColumn10})
        Me.DataGridTableStyle2.HeaderFont = CType(resources.GetObject("DataGridTableStyle2.HeaderFont"), System.Drawing.Font)
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle2.MappingName = "istTransportCont"
        Me.DataGridTableStyle2.PreferredColumnWidth = CType(resources.GetObject("DataGridTableStyle2.PreferredColumnWidth"), Integer)
        Me.DataGridTableStyle2.PreferredRowHeight = CType(resources.GetObject("DataGridTableStyle2.PreferredRowHeight"), Integer)
        Me.DataGridTableStyle2.RowHeaderWidth = CType(resources.GetObject("DataGridTableStyle2.RowHeaderWidth"), Integer)
        '
        'DataGridBoolColumn2
        '
        Me.DataGridBoolColumn2.Alignment = CType(resources.GetObject("DataGridBoolColumn2.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridBoolColumn2.AllowNull = False
        Me.DataGridBoolColumn2.FalseValue = False
        Me.DataGridBoolColumn2.HeaderText = resources.GetString("DataGridBoolColumn2.HeaderText")
        Me.DataGridBoolColumn2.MappingName = resources.GetString("DataGridBoolColumn2.MappingName")
        Me.DataGridBoolColumn2.NullText = resources.GetString("DataGridBoolColumn2.NullText")
        Me.DataGridBoolColumn2.NullValue = CType(resources.GetObject("DataGridBoolColumn2.NullValue"), Object)
        Me.DataGridBoolColumn2.TrueValue = True
        Me.DataGridBoolColumn2.Width = CType(resources.GetObject("DataGridBoolColumn2.Width"), Integer)
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Alignment = CType(resources.GetObject("DataGridTextBoxColumn7.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = resources.GetString("DataGridTextBoxColumn7.HeaderText")
        Me.DataGridTextBoxColumn7.MappingName = resources.GetString("DataGridTextBoxColumn7.MappingName")
        Me.DataGridTextBoxColumn7.NullText = resources.GetString("DataGridTextBoxColumn7.NullText")
        Me.DataGridTextBoxColumn7.ReadOnly = True
        Me.DataGridTextBoxColumn7.Width = CType(resources.GetObject("DataGridTextBoxColumn7.Width"), Integer)
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Alignment = CType(resources.GetObject("DataGridTextBoxColumn8.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn8.Format = "yyyy.MM.dd HH:mm"
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = resources.GetString("DataGridTextBoxColumn8.HeaderText")
        Me.DataGridTextBoxColumn8.MappingName = resources.GetString("DataGridTextBoxColumn8.MappingName")
        Me.DataGridTextBoxColumn8.NullText = resources.GetString("DataGridTextBoxColumn8.NullText")
        Me.DataGridTextBoxColumn8.ReadOnly = True
        Me.DataGridTextBoxColumn8.Width = CType(resources.GetObject("DataGridTextBoxColumn8.Width"), Integer)
        '
        'DataGridTextBoxColumn9
        '
        Me.DataGridTextBoxColumn9.Alignment = CType(resources.GetObject("DataGridTextBoxColumn9.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn9.Format = "yyyy.MM.dd HH:mm"
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.HeaderText = resources.GetString("DataGridTextBoxColumn9.HeaderText")
        Me.DataGridTextBoxColumn9.MappingName = resources.GetString("DataGridTextBoxColumn9.MappingName")
        Me.DataGridTextBoxColumn9.NullText = resources.GetString("DataGridTextBoxColumn9.NullText")
        Me.DataGridTextBoxColumn9.ReadOnly = True
        Me.DataGridTextBoxColumn9.Width = CType(resources.GetObject("DataGridTextBoxColumn9.Width"), Integer)
        '
        'DataGridTextBoxColumn10
        '
        Me.DataGridTextBoxColumn10.Alignment = CType(resources.GetObject("DataGridTextBoxColumn10.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn10.Format = ""
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = resources.GetString("DataGridTextBoxColumn10.HeaderText")
        Me.DataGridTextBoxColumn10.MappingName = resources.GetString("DataGridTextBoxColumn10.MappingName")
        Me.DataGridTextBoxColumn10.NullText = resources.GetString("DataGridTextBoxColumn10.NullText")
        Me.DataGridTextBoxColumn10.ReadOnly = True
        Me.DataGridTextBoxColumn10.Width = CType(resources.GetObject("DataGridTextBoxColumn10.Width"), Integer)
        '
        'DataGrid1
        '
        Me.DataGrid1.AccessibleDescription = resources.GetString("DataGrid1.AccessibleDescription")
        Me.DataGrid1.AccessibleName = resources.GetString("DataGrid1.AccessibleName")
        Me.DataGrid1.AllowSorting = False
        Me.DataGrid1.Anchor = CType(resources.GetObject("DataGrid1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DataGrid1.BackgroundImage = CType(resources.GetObject("DataGrid1.BackgroundImage"), System.Drawing.Image)
        Me.DataGrid1.CaptionFont = CType(resources.GetObject("DataGrid1.CaptionFont"), System.Drawing.Font)
        Me.DataGrid1.CaptionForeColor = System.Drawing.SystemColors.Info
        Me.DataGrid1.CaptionText = resources.GetString("DataGrid1.CaptionText")
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.DataSource = Me.TransContThere
        Me.DataGrid1.Dock = CType(resources.GetObject("DataGrid1.Dock"), System.Windows.Forms.DockStyle)
        Me.DataGrid1.Enabled = CType(resources.GetObject("DataGrid1.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.DataGrid1, resources.GetString("DataGrid1.Error"))
        Me.DataGrid1.Font = CType(resources.GetObject("DataGrid1.Font"), System.Drawing.Font)
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.DataGrid1, CType(resources.GetObject("DataGrid1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.DataGrid1, CType(resources.GetObject("DataGrid1.IconPadding"), Integer))
        Me.DataGrid1.ImeMode = CType(resources.GetObject("DataGrid1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DataGrid1.Location = CType(resources.GetObject("DataGrid1.Location"), System.Drawing.Point)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.RightToLeft = CType(resources.GetObject("DataGrid1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DataGrid1.RowHeaderWidth = 15
        Me.DataGrid1.Size = CType(resources.GetObject("DataGrid1.Size"), System.Drawing.Size)
        Me.DataGrid1.TabIndex = CType(resources.GetObject("DataGrid1.TabIndex"), Integer)
        Me.DataGrid1.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle6})
        Me.DataGrid1.Visible = CType(resources.GetObject("DataGrid1.Visible"), Boolean)
        '
        'TransContThere
        '
        Me.TransContThere.AllowDelete = False
        Me.TransContThere.AllowNew = False
        Me.TransContThere.ApplyDefaultSort = True
        Me.TransContThere.RowFilter = "transline_There = 1"
        Me.TransContThere.Sort = "transcont_DateTimeFrom"
        Me.TransContThere.Table = Me.ReservationBookingDS.istTransportCont
        '
        'DataGridTableStyle6
        '
        Me.DataGridTableStyle6.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.DataGridTableStyle6.DataGrid = Me.DataGrid1
        Me.DataGridTableStyle6.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridBoolColumn1, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn21, Me.DataGridTextBoxColumn22})
        Me.DataGridTableStyle6.HeaderFont = CType(resources.GetObject("DataGridTableStyle6.HeaderFont"), System.Drawing.Font)
        Me.DataGridTableStyle6.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle6.MappingName = "istTransportCont"
        Me.DataGridTableStyle6.PreferredColumnWidth = CType(resources.GetObject("DataGridTableStyle6.PreferredColumnWidth"), Integer)
        Me.DataGridTableStyle6.PreferredRowHeight = CType(resources.GetObject("DataGridTableStyle6.PreferredRowHeight"), Integer)
        Me.DataGridTableStyle6.RowHeaderWidth = CType(resources.GetObject("DataGridTableStyle6.RowHeaderWidth"), Integer)
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.Alignment = CType(resources.GetObject("DataGridBoolColumn1.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.FalseValue = False
        Me.DataGridBoolColumn1.HeaderText = resources.GetString("DataGridBoolColumn1.HeaderText")
        Me.DataGridBoolColumn1.MappingName = resources.GetString("DataGridBoolColumn1.MappingName")
        Me.DataGridBoolColumn1.NullText = resources.GetString("DataGridBoolColumn1.NullText")
        Me.DataGridBoolColumn1.NullValue = CType(resources.GetObject("DataGridBoolColumn1.NullValue"), Object)
        Me.DataGridBoolColumn1.TrueValue = True
        Me.DataGridBoolColumn1.Width = CType(resources.GetObject("DataGridBoolColumn1.Width"), Integer)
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
        Me.DataGridTextBoxColumn4.Format = "yyyy.MM.dd HH:mm"
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = resources.GetString("DataGridTextBoxColumn4.HeaderText")
        Me.DataGridTextBoxColumn4.MappingName = resources.GetString("DataGridTextBoxColumn4.MappingName")
        Me.DataGridTextBoxColumn4.NullText = resources.GetString("DataGridTextBoxColumn4.NullText")
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = CType(resources.GetObject("DataGridTextBoxColumn4.Width"), Integer)
        '
        'DataGridTextBoxColumn21
        '
        Me.DataGridTextBoxColumn21.Alignment = CType(resources.GetObject("DataGridTextBoxColumn21.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn21.Format = "yyyy.MM.dd HH:mm"
        Me.DataGridTextBoxColumn21.FormatInfo = Nothing
        Me.DataGridTextBoxColumn21.HeaderText = resources.GetString("DataGridTextBoxColumn21.HeaderText")
        Me.DataGridTextBoxColumn21.MappingName = resources.GetString("DataGridTextBoxColumn21.MappingName")
        Me.DataGridTextBoxColumn21.NullText = resources.GetString("DataGridTextBoxColumn21.NullText")
        Me.DataGridTextBoxColumn21.ReadOnly = True
        Me.DataGridTextBoxColumn21.Width = CType(resources.GetObject("DataGridTextBoxColumn21.Width"), Integer)
        '
        'DataGridTextBoxColumn22
        '
        Me.DataGridTextBoxColumn22.Alignment = CType(resources.GetObject("DataGridTextBoxColumn22.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn22.Format = ""
        Me.DataGridTextBoxColumn22.FormatInfo = Nothing
        Me.DataGridTextBoxColumn22.HeaderText = resources.GetString("DataGridTextBoxColumn22.HeaderText")
        Me.DataGridTextBoxColumn22.MappingName = resources.GetString("DataGridTextBoxColumn22.MappingName")
        Me.DataGridTextBoxColumn22.NullText = resources.GetString("DataGridTextBoxColumn22.NullText")
        Me.DataGridTextBoxColumn22.ReadOnly = True
        Me.DataGridTextBoxColumn22.Width = CType(resources.GetObject("DataGridTextBoxColumn22.Width"), Integer)
        '
        'SelectedRoomGrid
        '
        Me.SelectedRoomGrid.AccessibleDescription = resources.GetString("SelectedRoomGrid.AccessibleDescription")
        Me.SelectedRoomGrid.AccessibleName = resources.GetString("SelectedRoomGrid.AccessibleName")
        Me.SelectedRoomGrid.AllowSorting = False
        Me.SelectedRoomGrid.Anchor = CType(resources.GetObject("SelectedRoomGrid.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SelectedRoomGrid.BackgroundImage = CType(resources.GetObject("SelectedRoomGrid.BackgroundImage"), System.Drawing.Image)
        Me.SelectedRoomGrid.CaptionFont = CType(resources.GetObject("SelectedRoomGrid.CaptionFont"), System.Drawing.Font)
        Me.SelectedRoomGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.SelectedRoomGrid.CaptionText = resources.GetString("SelectedRoomGrid.CaptionText")
        Me.SelectedRoomGrid.DataMember = ""
        Me.SelectedRoomGrid.DataSource = Me.SelectedRoomView
        Me.SelectedRoomGrid.Dock = CType(resources.GetObject("SelectedRoomGrid.Dock"), System.Windows.Forms.DockStyle)
        Me.SelectedRoomGrid.Enabled = CType(resources.GetObject("SelectedRoomGrid.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.SelectedRoomGrid, resources.GetString("SelectedRoomGrid.Error"))
        Me.SelectedRoomGrid.Font = CType(resources.GetObject("SelectedRoomGrid.Font"), System.Drawing.Font)
        Me.SelectedRoomGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.SelectedRoomGrid, CType(resources.GetObject("SelectedRoomGrid.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.SelectedRoomGrid, CType(resources.GetObject("SelectedRoomGrid.IconPadding"), Integer))
        Me.SelectedRoomGrid.ImeMode = CType(resources.GetObject("SelectedRoomGrid.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SelectedRoomGrid.Location = CType(resources.GetObject("SelectedRoomGrid.Location"), System.Drawing.Point)
        Me.SelectedRoomGrid.Name = "SelectedRoomGrid"
        Me.SelectedRoomGrid.ReadOnly = True
        Me.SelectedRoomGrid.RightToLeft = CType(resources.GetObject("SelectedRoomGrid.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SelectedRoomGrid.RowHeaderWidth = 15
        Me.SelectedRoomGrid.Size = CType(resources.GetObject("SelectedRoomGrid.Size"), System.Drawing.Size)
        Me.SelectedRoomGrid.TabIndex = CType(resources.GetObject("SelectedRoomGrid.TabIndex"), Integer)
        Me.SelectedRoomGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle5})
        Me.SelectedRoomGrid.Tag = ""
        Me.SelectedRoomGrid.Visible = CType(resources.GetObject("SelectedRoomGrid.Visible"), Boolean)
        '
        'SelectedRoomView
        '
        Me.SelectedRoomView.RowFilter = "accomcont_selected = 1"
        Me.SelectedRoomView.Sort = "accomcont_DateFrom"
        Me.SelectedRoomView.Table = Me.ReservationBookingDS.istAccomodationCont
        '
        'DataGridTableStyle5
        '
        Me.DataGridTableStyle5.AllowSorting = False
        Me.DataGridTableStyle5.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.DataGridTableStyle5.DataGrid = Me.SelectedRoomGrid
        Me.DataGridTableStyle5.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn24, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn23, Me.DataGridTextBoxColumn12, Me.DataGridTextBoxColumn20})
        Me.DataGridTableStyle5.HeaderFont = CType(resources.GetObject("DataGridTableStyle5.HeaderFont"), System.Drawing.Font)
        Me.DataGridTableStyle5.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle5.MappingName = "istAccomodationCont"
        Me.DataGridTableStyle5.PreferredColumnWidth = CType(resources.GetObject("DataGridTableStyle5.PreferredColumnWidth"), Integer)
        Me.DataGridTableStyle5.PreferredRowHeight = CType(resources.GetObject("DataGridTableStyle5.PreferredRowHeight"), Integer)
        Me.DataGridTableStyle5.ReadOnly = True
        Me.DataGridTableStyle5.RowHeaderWidth = CType(resources.GetObject("DataGridTableStyle5.RowHeaderWidth"), Integer)
        Me.DataGridTableStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        '
        'DataGridTextBoxColumn24
        '
        Me.DataGridTextBoxColumn24.Alignment = CType(resources.GetObject("DataGridTextBoxColumn24.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn24.Format = ""
        Me.DataGridTextBoxColumn24.FormatInfo = Nothing
        Me.DataGridTextBoxColumn24.HeaderText = resources.GetString("DataGridTextBoxColumn24.HeaderText")
        Me.DataGridTextBoxColumn24.MappingName = resources.GetString("DataGridTextBoxColumn24.MappingName")
        Me.DataGridTextBoxColumn24.NullText = resources.GetString("DataGridTextBoxColumn24.NullText")
        Me.DataGridTextBoxColumn24.Width = CType(resources.GetObject("DataGridTextBoxColumn24.Width"), Integer)
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = CType(resources.GetObject("DataGridTextBoxColumn5.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = resources.GetString("DataGridTextBoxColumn5.HeaderText")
        Me.DataGridTextBoxColumn5.MappingName = resources.GetString("DataGridTextBoxColumn5.MappingName")
        Me.DataGridTextBoxColumn5.NullText = resources.GetString("DataGridTextBoxColumn5.NullText")
        Me.DataGridTextBoxColumn5.Width = CType(resources.GetObject("DataGridTextBoxColumn5.Width"), Integer)
        '
        'DataGridTextBoxColumn23
        '
        Me.DataGridTextBoxColumn23.Alignment = CType(resources.GetObject("DataGridTextBoxColumn23.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn23.Format = ""
        Me.DataGridTextBoxColumn23.FormatInfo = Nothing
        Me.DataGridTextBoxColumn23.HeaderText = resources.GetString("DataGridTextBoxColumn23.HeaderText")
        Me.DataGridTextBoxColumn23.MappingName = resources.GetString("DataGridTextBoxColumn23.MappingName")
        Me.DataGridTextBoxColumn23.NullText = resources.GetString("DataGridTextBoxColumn23.NullText")
        Me.DataGridTextBoxColumn23.Width = CType(resources.GetObject("DataGridTextBoxColumn23.Width"), Integer)
        '
        'DataGridTextBoxColumn12
        '
        Me.DataGridTextBoxColumn12.Alignment = CType(resources.GetObject("DataGridTextBoxColumn12.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn12.Format = ""
        Me.DataGridTextBoxColumn12.FormatInfo = Nothing
        Me.DataGridTextBoxColumn12.HeaderText = resources.GetString("DataGridTextBoxColumn12.HeaderText")
        Me.DataGridTextBoxColumn12.MappingName = resources.GetString("DataGridTextBoxColumn12.MappingName")
        Me.DataGridTextBoxColumn12.NullText = resources.GetString("DataGridTextBoxColumn12.NullText")
        Me.DataGridTextBoxColumn12.Width = CType(resources.GetObject("DataGridTextBoxColumn12.Width"), Integer)
        '
        'DataGridTextBoxColumn20
        '
        Me.DataGridTextBoxColumn20.Alignment = CType(resources.GetObject("DataGridTextBoxColumn20.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.DataGridTextBoxColumn20.Format = ""
        Me.DataGridTextBoxColumn20.FormatInfo = Nothing
        Me.DataGridTextBoxColumn20.HeaderText = resources.GetString("DataGridTextBoxColumn20.HeaderText")
        Me.DataGridTextBoxColumn20.MappingName = resources.GetString("DataGridTextBoxColumn20.MappingName")
        Me.DataGridTextBoxColumn20.NullText = resources.GetString("DataGridTextBoxColumn20.NullText")
        Me.DataGridTextBoxColumn20.Width = CType(resources.GetObject("DataGridTextBoxColumn20.Width"), Integer)
        '
        'AccomContView
        '
        Me.AccomContView.AllowDelete = False
        Me.AccomContView.AllowNew = False
        Me.AccomContView.Sort = "accomcont_DateFrom"
        Me.AccomContView.Table = Me.ReservationBookingDS.istAccomodationCont
        '
        'Accom_DateFrom
        '
        Me.Accom_DateFrom.AcceptsEscape = CType(resources.GetObject("Accom_DateFrom.AcceptsEscape"), Boolean)
        Me.Accom_DateFrom.AccessibleDescription = resources.GetString("Accom_DateFrom.AccessibleDescription")
        Me.Accom_DateFrom.AccessibleName = resources.GetString("Accom_DateFrom.AccessibleName")
        Me.Accom_DateFrom.AllowDbNull = False
        Me.Accom_DateFrom.Anchor = CType(resources.GetObject("Accom_DateFrom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Accom_DateFrom.AutoSize = CType(resources.GetObject("Accom_DateFrom.AutoSize"), Boolean)
        Me.Accom_DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.Accom_DateFrom.BackgroundImage = CType(resources.GetObject("Accom_DateFrom.BackgroundImage"), System.Drawing.Image)
        Me.Accom_DateFrom.BorderStyle = CType(resources.GetObject("Accom_DateFrom.BorderStyle"), System.Windows.Forms.BorderStyle)
        '
        'Accom_DateFrom.Calendar
        '
        Me.Accom_DateFrom.Calendar.AccessibleDescription = resources.GetString("Accom_DateFrom.Calendar.AccessibleDescription")
        Me.Accom_DateFrom.Calendar.AccessibleName = resources.GetString("Accom_DateFrom.Calendar.AccessibleName")
        Me.Accom_DateFrom.Calendar.AnnuallyBoldedDates = CType(resources.GetObject("Accom_DateFrom.Calendar.AnnuallyBoldedDates"), System.DateTime())
        Me.Accom_DateFrom.Calendar.BackgroundImage = CType(resources.GetObject("Accom_DateFrom.Calendar.BackgroundImage"), System.Drawing.Image)
        Me.Accom_DateFrom.Calendar.BoldedDates = CType(resources.GetObject("Accom_DateFrom.Calendar.BoldedDates"), System.DateTime())
        Me.Accom_DateFrom.Calendar.CalendarDimensions = CType(resources.GetObject("Accom_DateFrom.Calendar.CalendarDimensions"), System.Drawing.Size)
        Me.Accom_DateFrom.Calendar.Enabled = CType(resources.GetObject("Accom_DateFrom.Calendar.Enabled"), Boolean)
        Me.Accom_DateFrom.Calendar.FirstDayOfWeek = CType(resources.GetObject("Accom_DateFrom.Calendar.FirstDayOfWeek"), System.Windows.Forms.Day)
        Me.Accom_DateFrom.Calendar.Font = CType(resources.GetObject("Accom_DateFrom.Calendar.Font"), System.Drawing.Font)
        Me.Accom_DateFrom.Calendar.ImeMode = CType(resources.GetObject("Accom_DateFrom.Calendar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Accom_DateFrom.Calendar.MonthlyBoldedDates = CType(resources.GetObject("Accom_DateFrom.Calendar.MonthlyBoldedDates"), System.DateTime())
        Me.Accom_DateFrom.Calendar.RightToLeft = CType(resources.GetObject("Accom_DateFrom.Calendar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Accom_DateFrom.Calendar.ShowClearButton = CType(resources.GetObject("Accom_DateFrom.Calendar.ShowClearButton"), Boolean)
        Me.Accom_DateFrom.Calendar.ShowTodayButton = CType(resources.GetObject("Accom_DateFrom.Calendar.ShowTodayButton"), Boolean)
        Me.Accom_DateFrom.Calendar.ShowWeekNumbers = CType(resources.GetObject("Accom_DateFrom.Calendar.ShowWeekNumbers"), Boolean)
        Me.Accom_DateFrom.Calendar.UIStrings.Content = CType(resources.GetObject("Accom_DateFrom.Calendar.UIStrings.Content"), String())
        Me.Accom_DateFrom.CaseSensitive = CType(resources.GetObject("Accom_DateFrom.CaseSensitive"), Boolean)
        Me.Accom_DateFrom.CopyWithLiterals = CType(resources.GetObject("Accom_DateFrom.CopyWithLiterals"), Boolean)
        Me.Accom_DateFrom.Culture = CType(resources.GetObject("Accom_DateFrom.Culture"), Integer)
        Me.Accom_DateFrom.CurrentTimeZone = CType(resources.GetObject("Accom_DateFrom.CurrentTimeZone"), Boolean)
        Me.Accom_DateFrom.CustomFormat = resources.GetString("Accom_DateFrom.CustomFormat")
        Me.Accom_DateFrom.DaylightTimeAdjustment = CType(resources.GetObject("Accom_DateFrom.DaylightTimeAdjustment"), C1.Win.C1Input.DaylightTimeAdjustmentEnum)
        Me.Accom_DateFrom.DisplayFormat.CustomFormat = resources.GetString("Accom_DateFrom.DisplayFormat.CustomFormat")
        Me.Accom_DateFrom.DisplayFormat.FormatType = CType(resources.GetObject("Accom_DateFrom.DisplayFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Accom_DateFrom.DisplayFormat.Inherit = CType(resources.GetObject("Accom_DateFrom.DisplayFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Accom_DateFrom.DisplayFormat.NullText = resources.GetString("Accom_DateFrom.DisplayFormat.NullText")
        Me.Accom_DateFrom.DisplayFormat.TrimEnd = CType(resources.GetObject("Accom_DateFrom.DisplayFormat.TrimEnd"), Boolean)
        Me.Accom_DateFrom.DisplayFormat.TrimStart = CType(resources.GetObject("Accom_DateFrom.DisplayFormat.TrimStart"), Boolean)
        Me.Accom_DateFrom.Dock = CType(resources.GetObject("Accom_DateFrom.Dock"), System.Windows.Forms.DockStyle)
        Me.Accom_DateFrom.DropDownFormAlign = CType(resources.GetObject("Accom_DateFrom.DropDownFormAlign"), C1.Win.C1Input.DropDownFormAlignmentEnum)
        Me.Accom_DateFrom.EditFormat.CustomFormat = resources.GetString("Accom_DateFrom.EditFormat.CustomFormat")
        Me.Accom_DateFrom.EditFormat.FormatType = CType(resources.GetObject("Accom_DateFrom.EditFormat.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Accom_DateFrom.EditFormat.Inherit = CType(resources.GetObject("Accom_DateFrom.EditFormat.Inherit"), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Accom_DateFrom.EditFormat.NullText = resources.GetString("Accom_DateFrom.EditFormat.NullText")
        Me.Accom_DateFrom.EditFormat.TrimEnd = CType(resources.GetObject("Accom_DateFrom.EditFormat.TrimEnd"), Boolean)
        Me.Accom_DateFrom.EditFormat.TrimStart = CType(resources.GetObject("Accom_DateFrom.EditFormat.TrimStart"), Boolean)
        Me.Accom_DateFrom.EditMask = resources.GetString("Accom_DateFrom.EditMask")
        Me.Accom_DateFrom.EmptyAsNull = CType(resources.GetObject("Accom_DateFrom.EmptyAsNull"), Boolean)
        Me.Accom_DateFrom.Enabled = CType(resources.GetObject("Accom_DateFrom.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Accom_DateFrom, resources.GetString("Accom_DateFrom.Error"))
        Me.Accom_DateFrom.ErrorInfo.BeepOnError = CType(resources.GetObject("Accom_DateFrom.ErrorInfo.BeepOnError"), Boolean)
        Me.Accom_DateFrom.ErrorInfo.ErrorMessage = resources.GetString("Accom_DateFrom.ErrorInfo.ErrorMessage")
        Me.Accom_DateFrom.ErrorInfo.ErrorMessageCaption = resources.GetString("Accom_DateFrom.ErrorInfo.ErrorMessageCaption")
        Me.Accom_DateFrom.ErrorInfo.ShowErrorMessage = CType(resources.GetObject("Accom_DateFrom.ErrorInfo.ShowErrorMessage"), Boolean)
        Me.Accom_DateFrom.ErrorInfo.ValueOnError = CType(resources.GetObject("Accom_DateFrom.ErrorInfo.ValueOnError"), Object)
        Me.Accom_DateFrom.Font = CType(resources.GetObject("Accom_DateFrom.Font"), System.Drawing.Font)
        Me.Accom_DateFrom.FormatType = CType(resources.GetObject("Accom_DateFrom.FormatType"), C1.Win.C1Input.FormatTypeEnum)
        Me.Accom_DateFrom.GapHeight = CType(resources.GetObject("Accom_DateFrom.GapHeight"), Integer)
        Me.Accom_DateFrom.GMTOffset = CType(resources.GetObject("Accom_DateFrom.GMTOffset"), System.TimeSpan)
        Me.ErrorProvider.SetIconAlignment(Me.Accom_DateFrom, CType(resources.GetObject("Accom_DateFrom.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Accom_DateFrom, CType(resources.GetObject("Accom_DateFrom.IconPadding"), Integer))
        Me.Accom_DateFrom.ImeMode = CType(resources.GetObject("Accom_DateFrom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Accom_DateFrom.InitialSelection = CType(resources.GetObject("Accom_DateFrom.InitialSelection"), C1.Win.C1Input.InitialSelectionEnum)
        Me.Accom_DateFrom.Location = CType(resources.GetObject("Accom_DateFrom.Location"), System.Drawing.Point)
        Me.Accom_DateFrom.MaskInfo.AutoTabWhenFilled = CType(resources.GetObject("Accom_DateFrom.MaskInfo.AutoTabWhenFilled"), Boolean)
        Me.Accom_DateFrom.MaskInfo.CaseSensitive = CType(resources.GetObject("Accom_DateFrom.MaskInfo.CaseSensitive"), Boolean)
        Me.Accom_DateFrom.MaskInfo.CopyWithLiterals = CType(resources.GetObject("Accom_DateFrom.MaskInfo.CopyWithLiterals"), Boolean)
        Me.Accom_DateFrom.MaskInfo.EditMask = resources.GetString("Accom_DateFrom.MaskInfo.EditMask")
        Me.Accom_DateFrom.MaskInfo.EmptyAsNull = CType(resources.GetObject("Accom_DateFrom.MaskInfo.EmptyAsNull"), Boolean)
        Me.Accom_DateFrom.MaskInfo.ErrorMessage = resources.GetString("Accom_DateFrom.MaskInfo.ErrorMessage")
        Me.Accom_DateFrom.MaskInfo.Inherit = CType(resources.GetObject("Accom_DateFrom.MaskInfo.Inherit"), C1.Win.C1Input.MaskInfoInheritFlags)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

#End Region

End Class
