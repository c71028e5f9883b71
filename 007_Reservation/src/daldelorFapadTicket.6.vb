Imports CaltaVik.rkFunctions
Imports CaltaVik.rkMessage
Imports CaltaVik.rkConstans
Imports System.Data.SqlClient
Imports Reservation.daldelorFapadTicket
Imports Base.Kernel.Security
Imports CrystalDecisions.CrystalReports.Engine
Imports C1.Win.C1Input
Imports System.Globalization

Partial Public Class daldelorFapadTicket
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'SqlUpdateCommand4
        '
        SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_airline_UniId", System.Data.SqlDbType.Int, 4, "fpseg_airline_UniId"))
        SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_Date", System.Data.SqlDbType.DateTime, 8, "fpseg_Date"))
        SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_DepartureDate", System.Data.SqlDbType.DateTime, 8, "fpseg_DepartureDate"))
        SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_ArrivalDate", System.Data.SqlDbType.DateTime, 8, "fpseg_ArrivalDate"))
        SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_Stops", System.Data.SqlDbType.SmallInt, 2, "fpseg_Stops"))
        SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_DepartureTerminal", System.Data.SqlDbType.NVarChar, 10, "fpseg_DepartureTerminal"))
        SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_ArrivalTerminal", System.Data.SqlDbType.NVarChar, 10, "fpseg_ArrivalTerminal"))
        SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fpseg_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fpseg_UniId", System.Data.DataRowVersion.Original, Nothing))
        SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_UniId", System.Data.SqlDbType.Int, 4, "fpseg_UniId"))
        SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_Plane", System.Data.SqlDbType.NVarChar, 20, "fpseg_Plane"))
        '
        'Label1
        '
        Label1.Location = New System.Drawing.Point(304, 155)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(184, 16)
        Label1.TabIndex = 1
        Label1.Text = "Referenciaszám:"
        '
        'c_fp_Reference
        '
        c_fp_Reference.BackColor = System.Drawing.Color.LightYellow
        c_fp_Reference.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        c_fp_Reference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_Reference"))
        c_fp_Reference.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(c_fp_Reference, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        c_fp_Reference.Location = New System.Drawing.Point(432, 152)
        c_fp_Reference.MaxLength = 20
        c_fp_Reference.Name = "c_fp_Reference"
        c_fp_Reference.Size = New System.Drawing.Size(152, 20)
        c_fp_Reference.TabIndex = 2
        c_fp_Reference.Tag = "INPUT-SEARCH"
        c_fp_Reference.Text = "FP_REFERENCE"
        '
        'Label2
        '
        Label2.Location = New System.Drawing.Point(8, 11)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(184, 16)
        Label2.TabIndex = 3
        Label2.Text = "Fizetési mód:"
        '
        'fp_paymode_UniId
        '
        fp_paymode_UniId.BackColor = System.Drawing.Color.LightYellow
        fp_paymode_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "fp_paymode_UniId"))
        fp_paymode_UniId.DataSource = Me.FapadTicketDS1.istPaymentMode
        fp_paymode_UniId.DisplayMember = "paymode_NameHun"
        fp_paymode_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        fp_paymode_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_paymode_UniId.Location = New System.Drawing.Point(128, 8)
        fp_paymode_UniId.Name = "fp_paymode_UniId"
        fp_paymode_UniId.Size = New System.Drawing.Size(152, 21)
        fp_paymode_UniId.TabIndex = 4
        fp_paymode_UniId.Tag = "INPUT"
        fp_paymode_UniId.ValueMember = "paymode_UniId"
        '
        'Label3
        '
        Label3.Location = New System.Drawing.Point(8, 35)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(184, 16)
        Label3.TabIndex = 5
        Label3.Text = "Banki tranzakció azon.:"
        '
        'fp_TrId
        '
        fp_TrId.BackColor = System.Drawing.Color.LightYellow
        fp_TrId.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_TrId"))
        fp_TrId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_TrId.Location = New System.Drawing.Point(128, 32)
        fp_TrId.MaxLength = 30
        fp_TrId.Name = "fp_TrId"
        fp_TrId.Size = New System.Drawing.Size(152, 20)
        fp_TrId.TabIndex = 6
        fp_TrId.Tag = "INPUT"
        fp_TrId.Text = "fp_TrId"
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(8, 59)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(176, 16)
        Label4.TabIndex = 7
        Label4.Text = "Banki engedélykód:"
        '
        'fp_Auth
        '
        fp_Auth.BackColor = System.Drawing.Color.LightYellow
        fp_Auth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_Auth"))
        fp_Auth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_Auth.Location = New System.Drawing.Point(128, 56)
        fp_Auth.MaxLength = 20
        fp_Auth.Name = "fp_Auth"
        fp_Auth.Size = New System.Drawing.Size(152, 20)
        fp_Auth.TabIndex = 8
        fp_Auth.Tag = "INPUT"
        fp_Auth.Text = "fp_Auth"
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(8, 83)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(176, 16)
        Label5.TabIndex = 9
        Label5.Text = "Galileo engedélykód:"
        '
        'fp_Approve
        '
        fp_Approve.BackColor = System.Drawing.Color.LightYellow
        fp_Approve.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_Approve"))
        fp_Approve.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_Approve.Location = New System.Drawing.Point(128, 80)
        fp_Approve.MaxLength = 20
        fp_Approve.Name = "fp_Approve"
        fp_Approve.Size = New System.Drawing.Size(152, 20)
        fp_Approve.TabIndex = 10
        fp_Approve.Tag = "INPUT"
        fp_Approve.Text = "fp_Approve"
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(8, 155)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(176, 16)
        Label6.TabIndex = 11
        Label6.Text = "Légitársaság:"
        '
        'fp_airline_UniId
        '
        fp_airline_UniId.BackColor = System.Drawing.Color.LightYellow
        fp_airline_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "fp_airline_UniId"))
        fp_airline_UniId.DataSource = Me.FapadTicketDS1.istAirline
        fp_airline_UniId.DisplayMember = "airline_Name"
        fp_airline_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_airline_UniId.Location = New System.Drawing.Point(128, 152)
        fp_airline_UniId.Name = "fp_airline_UniId"
        fp_airline_UniId.Size = New System.Drawing.Size(152, 21)
        fp_airline_UniId.TabIndex = 12
        fp_airline_UniId.Tag = "INPUT"
        fp_airline_UniId.ValueMember = "airline_UniId"
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(8, 131)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(176, 16)
        Label7.TabIndex = 13
        Label7.Text = "Foglalás dátuma:"
        '
        'fp_BookDate
        '
        fp_BookDate.BackColor = System.Drawing.Color.LightYellow
        fp_BookDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "fp_BookDate"))
        Me.ErrorProvider.SetError(fp_BookDate, "jjj")
        fp_BookDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_BookDate.FormatType = CType(24, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconAlignment(fp_BookDate, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        fp_BookDate.Location = New System.Drawing.Point(128, 128)
        fp_BookDate.Name = "fp_BookDate"
        fp_BookDate.Size = New System.Drawing.Size(152, 20)
        fp_BookDate.TabIndex = 14
        fp_BookDate.Tag = "INPUT"
        fp_BookDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'fp_curr_UniId
        '
        fp_curr_UniId.BackColor = System.Drawing.Color.LightYellow
        fp_curr_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "fp_curr_UniId"))
        fp_curr_UniId.DataSource = Me.GTotalCurrView
        fp_curr_UniId.DisplayMember = "curr_Name"
        fp_curr_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        fp_curr_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_curr_UniId.Location = New System.Drawing.Point(496, 56)
        fp_curr_UniId.Name = "fp_curr_UniId"
        fp_curr_UniId.Size = New System.Drawing.Size(64, 21)
        fp_curr_UniId.TabIndex = 16
        fp_curr_UniId.Tag = "INPUT"
        fp_curr_UniId.ValueMember = "curr_UniId"
        '
        'GTotalCurrView
        '
        Me.GTotalCurrView.Table = Me.FapadTicketDS1.istCurrency
        '
        'fp_curr_UniId_Foreign
        '
        fp_curr_UniId_Foreign.BackColor = System.Drawing.Color.LightYellow
        fp_curr_UniId_Foreign.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "fp_curr_UniId_Foreign"))
        fp_curr_UniId_Foreign.DataSource = Me.ForeignCurrView
        fp_curr_UniId_Foreign.DisplayMember = "curr_Name"
        fp_curr_UniId_Foreign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        fp_curr_UniId_Foreign.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_curr_UniId_Foreign.Location = New System.Drawing.Point(496, 80)
        fp_curr_UniId_Foreign.Name = "fp_curr_UniId_Foreign"
        fp_curr_UniId_Foreign.Size = New System.Drawing.Size(64, 21)
        fp_curr_UniId_Foreign.TabIndex = 26
        fp_curr_UniId_Foreign.Tag = "INPUT"
        fp_curr_UniId_Foreign.ValueMember = "curr_UniId"
        '
        'ForeignCurrView
        '
        Me.ForeignCurrView.Table = Me.FapadTicketDS1.istCurrency
        '
        'fp_ForeignGTotal
        '
        fp_ForeignGTotal.BackColor = System.Drawing.Color.LightYellow
        fp_ForeignGTotal.CustomFormat = "#####,####0.#0"
        fp_ForeignGTotal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "fp_ForeignGTotal"))
        fp_ForeignGTotal.DataType = GetType(Decimal)
        fp_ForeignGTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_ForeignGTotal.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        fp_ForeignGTotal.Location = New System.Drawing.Point(392, 80)
        fp_ForeignGTotal.Name = "fp_ForeignGTotal"
        fp_ForeignGTotal.TabIndex = 24
        fp_ForeignGTotal.Tag = "INPUT"
        fp_ForeignGTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Label12.Location = New System.Drawing.Point(288, 83)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(176, 16)
        Label12.TabIndex = 23
        Label12.Text = "Légit. grand totál:"
        '
        'fp_ServiceFee
        '
        fp_ServiceFee.BackColor = System.Drawing.Color.LightYellow
        fp_ServiceFee.CustomFormat = "#####,####0.#0"
        fp_ServiceFee.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "fp_ServiceFee"))
        fp_ServiceFee.DataType = GetType(Decimal)
        fp_ServiceFee.Enabled = False
        fp_ServiceFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_ServiceFee.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        fp_ServiceFee.Location = New System.Drawing.Point(392, 32)
        fp_ServiceFee.Name = "fp_ServiceFee"
        fp_ServiceFee.TabIndex = 22
        fp_ServiceFee.Tag = Nothing
        fp_ServiceFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Label11.Location = New System.Drawing.Point(288, 35)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(176, 16)
        Label11.TabIndex = 21
        Label11.Text = "Szolg. díjak össz.:"
        '
        'fp_TAX
        '
        fp_TAX.BackColor = System.Drawing.Color.LightYellow
        fp_TAX.CustomFormat = "#####,####0.#0"
        fp_TAX.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "fp_TAX"))
        fp_TAX.DataType = GetType(Decimal)
        fp_TAX.Enabled = False
        fp_TAX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_TAX.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        fp_TAX.Location = New System.Drawing.Point(392, 8)
        fp_TAX.Name = "fp_TAX"
        fp_TAX.TabIndex = 20
        fp_TAX.Tag = Nothing
        fp_TAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Label10.Location = New System.Drawing.Point(288, 11)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(176, 16)
        Label10.TabIndex = 19
        Label10.Text = "TAX összesen:"
        '
        'fp_GTotal
        '
        fp_GTotal.BackColor = System.Drawing.Color.LightYellow
        fp_GTotal.CustomFormat = "#####,####0.#0"
        fp_GTotal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "fp_GTotal"))
        fp_GTotal.DataType = GetType(Decimal)
        fp_GTotal.Enabled = False
        fp_GTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_GTotal.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        fp_GTotal.Location = New System.Drawing.Point(392, 56)
        fp_GTotal.Name = "fp_GTotal"
        fp_GTotal.TabIndex = 18
        fp_GTotal.Tag = Nothing
        fp_GTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Label9.Location = New System.Drawing.Point(288, 59)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(176, 16)
        Label9.TabIndex = 17
        Label9.Text = "Grand totál:"
        '
        'fp_NotInvoice
        '
        fp_NotInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "fp_NotInvoice"))
        fp_NotInvoice.Location = New System.Drawing.Point(288, 104)
        fp_NotInvoice.Name = "fp_NotInvoice"
        fp_NotInvoice.Size = New System.Drawing.Size(136, 24)
        fp_NotInvoice.TabIndex = 26
        fp_NotInvoice.Tag = "INPUT"
        fp_NotInvoice.Text = "Nem számlázandó"
        '
        'Label14
        '
        Label14.Location = New System.Drawing.Point(8, 200)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(176, 16)
        Label14.TabIndex = 18
        Label14.Text = "Útvonal:"
        '
        'fp_Route
        '
        fp_Route.BackColor = System.Drawing.Color.LightYellow
        fp_Route.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_Route"))
        fp_Route.Enabled = False
        fp_Route.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_Route.Location = New System.Drawing.Point(128, 200)
        fp_Route.MaxLength = 200
        fp_Route.Name = "fp_Route"
        fp_Route.Size = New System.Drawing.Size(304, 20)
        fp_Route.TabIndex = 19
        fp_Route.Tag = ""
        fp_Route.Text = "fp_Route"
        '
        'Label15
        '
        Label15.Location = New System.Drawing.Point(8, 224)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(176, 16)
        Label15.TabIndex = 20
        Label15.Text = "Megjegyzés:"
        '
        'fp_Comment
        '
        fp_Comment.BackColor = System.Drawing.Color.LightYellow
        fp_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_Comment"))
        fp_Comment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_Comment.Location = New System.Drawing.Point(128, 224)
        fp_Comment.MaxLength = 1000
        fp_Comment.Multiline = True
        fp_Comment.Name = "fp_Comment"
        fp_Comment.Size = New System.Drawing.Size(304, 48)
        fp_Comment.TabIndex = 21
        fp_Comment.Tag = "INPUT"
        fp_Comment.Text = "fp_Comment"
        '
        'Label16
        '
        Label16.Location = New System.Drawing.Point(440, 203)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(120, 16)
        Label16.TabIndex = 22
        Label16.Text = "Szegmensek száma:"
        '
        'fp_Segments
        '
        fp_Segments.BackColor = System.Drawing.Color.LightYellow
        fp_Segments.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_Segments"))
        fp_Segments.Enabled = False
        fp_Segments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_Segments.Location = New System.Drawing.Point(552, 200)
        fp_Segments.MaxLength = 200
        fp_Segments.Name = "fp_Segments"
        fp_Segments.Size = New System.Drawing.Size(32, 20)
        fp_Segments.TabIndex = 23
        fp_Segments.Tag = ""
        fp_Segments.Text = "fp_Segments"
        fp_Segments.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Label17.Location = New System.Drawing.Point(304, 107)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(176, 16)
        Label17.TabIndex = 24
        Label17.Text = "Import időpontja:"
        '
        'fp_ImportDate
        '
        fp_ImportDate.BackColor = System.Drawing.Color.LightYellow
        fp_ImportDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "fp_ImportDate"))
        fp_ImportDate.Enabled = False
        fp_ImportDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_ImportDate.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        fp_ImportDate.Location = New System.Drawing.Point(432, 104)
        fp_ImportDate.Name = "fp_ImportDate"
        fp_ImportDate.Size = New System.Drawing.Size(152, 20)
        fp_ImportDate.TabIndex = 25
        fp_ImportDate.Tag = Nothing
        fp_ImportDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label18
        '
        Label18.Location = New System.Drawing.Point(304, 131)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(176, 16)
        Label18.TabIndex = 26
        Label18.Text = "Galileo rekord lokátor:"
        '
        'c_fp_RecordLocator
        '
        c_fp_RecordLocator.BackColor = System.Drawing.Color.LightYellow
        c_fp_RecordLocator.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_RecordLocator"))
        c_fp_RecordLocator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        c_fp_RecordLocator.Location = New System.Drawing.Point(432, 128)
        c_fp_RecordLocator.MaxLength = 20
        c_fp_RecordLocator.Name = "c_fp_RecordLocator"
        c_fp_RecordLocator.Size = New System.Drawing.Size(152, 20)
        c_fp_RecordLocator.TabIndex = 27
        c_fp_RecordLocator.Tag = "INPUT-SEARCH"
        c_fp_RecordLocator.Text = "fp_RecordLocator"
        '
        'Label19
        '
        Label19.Location = New System.Drawing.Point(8, 107)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(176, 16)
        Label19.TabIndex = 28
        Label19.Text = "LCC rekord lokátor:"
        '
        'c_fp_LCC
        '
        c_fp_LCC.BackColor = System.Drawing.Color.LightYellow
        c_fp_LCC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_LCC"))
        Me.ErrorProvider.SetError(c_fp_LCC, "jjj")
        c_fp_LCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(c_fp_LCC, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        c_fp_LCC.Location = New System.Drawing.Point(128, 104)
        c_fp_LCC.MaxLength = 20
        c_fp_LCC.Name = "c_fp_LCC"
        c_fp_LCC.Size = New System.Drawing.Size(152, 20)
        c_fp_LCC.TabIndex = 29
        c_fp_LCC.Tag = "INPUT-SEARCH"
        c_fp_LCC.Text = "fp_LCC"
        '
        'fp_Way
        '
        fp_Way.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "fp_Way"))
        fp_Way.Location = New System.Drawing.Point(464, 224)
        fp_Way.Name = "fp_Way"
        fp_Way.Size = New System.Drawing.Size(80, 24)
        fp_Way.TabIndex = 30
        fp_Way.Tag = "INPUT"
        fp_Way.Text = "Csak oda"
        '
        'Label20
        '
        Label20.Location = New System.Drawing.Point(304, 179)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(176, 16)
        Label20.TabIndex = 31
        Label20.Text = "Jegykiállítási határidő:"
        '
        'fp_LTKDay
        '
        fp_LTKDay.BackColor = System.Drawing.Color.LightYellow
        fp_LTKDay.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "fp_LTkDay"))
        fp_LTKDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_LTKDay.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        fp_LTKDay.Location = New System.Drawing.Point(432, 176)
        fp_LTKDay.Name = "fp_LTKDay"
        fp_LTKDay.Size = New System.Drawing.Size(152, 20)
        fp_LTKDay.TabIndex = 32
        fp_LTKDay.Tag = "INPUT"
        fp_LTKDay.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label21
        '
        Label21.Location = New System.Drawing.Point(8, 176)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(176, 16)
        Label21.TabIndex = 33
        Label21.Text = "Jegyátvételi hely:"
        '
        'fp_office_TechId
        '
        fp_office_TechId.BackColor = System.Drawing.Color.LightYellow
        fp_office_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "fp_office_TechId"))
        fp_office_TechId.DataSource = Me.FapadTicketDS1.istOffice
        fp_office_TechId.DisplayMember = "office_Name"
        fp_office_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        fp_office_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_office_TechId.Location = New System.Drawing.Point(128, 176)
        fp_office_TechId.Name = "fp_office_TechId"
        fp_office_TechId.Size = New System.Drawing.Size(152, 21)
        fp_office_TechId.TabIndex = 34
        fp_office_TechId.Tag = "INPUT"
        fp_office_TechId.ValueMember = "office_TechId"
        '
        'fp_ElectronicTicket
        '
        fp_ElectronicTicket.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "fp_ElectronicTicket"))
        fp_ElectronicTicket.Location = New System.Drawing.Point(464, 248)
        fp_ElectronicTicket.Name = "fp_ElectronicTicket"
        fp_ElectronicTicket.Size = New System.Drawing.Size(120, 24)
        fp_ElectronicTicket.TabIndex = 35
        fp_ElectronicTicket.Tag = "INPUT"
        fp_ElectronicTicket.Text = "Elektronikus jegy"
        '
        'TabControl1
        '
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Controls.Add(PassengerTabPage)
        TabControl1.Controls.Add(FareTabPage)
        TabControl1.Controls.Add(SegmentTabPage)
        Me.ErrorProvider.SetError(TabControl1, "jjj")
        Me.ErrorProvider.SetIconAlignment(TabControl1, System.Windows.Forms.ErrorIconAlignment.TopRight)
        Me.ErrorProvider.SetIconPadding(TabControl1, -140)
        TabControl1.Location = New System.Drawing.Point(8, 280)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New System.Drawing.Size(576, 288)
        TabControl1.TabIndex = 36
        TabControl1.Tag = "CONTAINER"
        '
        'TabPage1
        '
        TabPage1.Controls.Add(supp_MakeOutDate)
        TabPage1.Controls.Add(Label53)
        TabPage1.Controls.Add(supp_Number)
        TabPage1.Controls.Add(SupplierButton)
        TabPage1.Controls.Add(inv_Number)
        TabPage1.Controls.Add(InvoiceBTN)
        TabPage1.Controls.Add(inv_MakeOutDate)
        TabPage1.Controls.Add(Label52)
        TabPage1.Controls.Add(fp_curr_UniId)
        TabPage1.Controls.Add(fp_TrId)
        TabPage1.Controls.Add(fp_paymode_UniId)
        TabPage1.Controls.Add(Label2)
        TabPage1.Controls.Add(Label3)
        TabPage1.Controls.Add(fp_Auth)
        TabPage1.Controls.Add(Label4)
        TabPage1.Controls.Add(fp_Approve)
        TabPage1.Controls.Add(Label5)
        TabPage1.Controls.Add(fp_GTotal)
        TabPage1.Controls.Add(Label9)
        TabPage1.Controls.Add(fp_TAX)
        TabPage1.Controls.Add(Label10)
        TabPage1.Controls.Add(fp_ServiceFee)
        TabPage1.Controls.Add(Label11)
        TabPage1.Controls.Add(fp_ForeignGTotal)
        TabPage1.Controls.Add(Label12)
        TabPage1.Controls.Add(fp_curr_UniId_Foreign)
        TabPage1.Controls.Add(fp_NotInvoice)
        TabPage1.Location = New System.Drawing.Point(4, 22)
        TabPage1.Name = "TabPage1"
        TabPage1.Size = New System.Drawing.Size(568, 262)
        TabPage1.TabIndex = 0
        TabPage1.Tag = "CONTAINER"
        TabPage1.Text = "Pénzügyi adatok"
        '
        'supp_MakeOutDate
        '
        supp_MakeOutDate.BackColor = System.Drawing.Color.LightYellow
        supp_MakeOutDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        supp_MakeOutDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "supp_MakeOutDate"))
        supp_MakeOutDate.Enabled = False
        supp_MakeOutDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        supp_MakeOutDate.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        supp_MakeOutDate.Location = New System.Drawing.Point(408, 160)
        supp_MakeOutDate.Name = "supp_MakeOutDate"
        supp_MakeOutDate.Size = New System.Drawing.Size(152, 20)
        supp_MakeOutDate.TabIndex = 279
        supp_MakeOutDate.Tag = Nothing
        supp_MakeOutDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label53
        '
        Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label53.Location = New System.Drawing.Point(288, 163)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(100, 16)
        Label53.TabIndex = 278
        Label53.Text = "Számla kelte:"
        '
        'supp_Number
        '
        supp_Number.BackColor = System.Drawing.Color.LightYellow
        supp_Number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "supp_Number"))
        supp_Number.Enabled = False
        supp_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        supp_Number.Location = New System.Drawing.Point(408, 136)
        supp_Number.Name = "supp_Number"
        supp_Number.Size = New System.Drawing.Size(152, 20)
        supp_Number.TabIndex = 277
        supp_Number.Tag = ""
        supp_Number.Text = "supp_Number"
        '
        'SupplierButton
        '
        SupplierButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        SupplierButton.Location = New System.Drawing.Point(288, 136)
        SupplierButton.Name = "SupplierButton"
        SupplierButton.Size = New System.Drawing.Size(104, 20)
        SupplierButton.TabIndex = 276
        SupplierButton.Tag = ""
        SupplierButton.Text = "Szállítói számla"
        SupplierButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'inv_Number
        '
        inv_Number.BackColor = System.Drawing.Color.LightYellow
        inv_Number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "inv_Number"))
        inv_Number.Enabled = False
        inv_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        inv_Number.Location = New System.Drawing.Point(128, 136)
        inv_Number.Name = "inv_Number"
        inv_Number.Size = New System.Drawing.Size(152, 20)
        inv_Number.TabIndex = 272
        inv_Number.Tag = ""
        inv_Number.Text = "inv_Number"
        '
        'InvoiceBTN
        '
        InvoiceBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        InvoiceBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        InvoiceBTN.Location = New System.Drawing.Point(8, 136)
        InvoiceBTN.Name = "InvoiceBTN"
        InvoiceBTN.Size = New System.Drawing.Size(64, 20)
        InvoiceBTN.TabIndex = 275
        InvoiceBTN.Tag = ""
        InvoiceBTN.Text = "Számla:"
        InvoiceBTN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'inv_MakeOutDate
        '
        inv_MakeOutDate.BackColor = System.Drawing.Color.LightYellow
        inv_MakeOutDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        inv_MakeOutDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "inv_MakeOutDate"))
        inv_MakeOutDate.Enabled = False
        inv_MakeOutDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        inv_MakeOutDate.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        inv_MakeOutDate.Location = New System.Drawing.Point(128, 160)
        inv_MakeOutDate.Name = "inv_MakeOutDate"
        inv_MakeOutDate.Size = New System.Drawing.Size(152, 20)
        inv_MakeOutDate.TabIndex = 273
        inv_MakeOutDate.Tag = Nothing
        inv_MakeOutDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label52
        '
        Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label52.Location = New System.Drawing.Point(8, 163)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(100, 16)
        Label52.TabIndex = 274
        Label52.Text = "Számla kelte:"
        '
        'TabPage2
        '
        TabPage2.Controls.Add(fp_BookerEmail)
        TabPage2.Controls.Add(fp_BookerFax)
        TabPage2.Controls.Add(fp_BookerCell)
        TabPage2.Controls.Add(Label23)
        TabPage2.Controls.Add(fp_BookerPhone)
        TabPage2.Controls.Add(Label22)
        TabPage2.Controls.Add(fp_BookerAddress)
        TabPage2.Controls.Add(fp_BookerCity)
        TabPage2.Controls.Add(fp_BookerZip)
        TabPage2.Controls.Add(Label13)
        TabPage2.Controls.Add(fp_BookerName)
        TabPage2.Controls.Add(Label8)
        TabPage2.Controls.Add(Label24)
        TabPage2.Controls.Add(Label25)
        TabPage2.Location = New System.Drawing.Point(4, 22)
        TabPage2.Name = "TabPage2"
        TabPage2.Size = New System.Drawing.Size(568, 262)
        TabPage2.TabIndex = 1
        TabPage2.Tag = "CONTAINER"
        TabPage2.Text = "Foglaló adatai"
        '
        'fp_BookerEmail
        '
        fp_BookerEmail.BackColor = System.Drawing.Color.LightYellow
        fp_BookerEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_BookerEmail"))
        fp_BookerEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_BookerEmail.Location = New System.Drawing.Point(360, 80)
        fp_BookerEmail.MaxLength = 30
        fp_BookerEmail.Name = "fp_BookerEmail"
        fp_BookerEmail.Size = New System.Drawing.Size(200, 20)
        fp_BookerEmail.TabIndex = 39
        fp_BookerEmail.Tag = "INPUT"
        fp_BookerEmail.Text = "fp_BookerEmail"
        '
        'fp_BookerFax
        '
        fp_BookerFax.BackColor = System.Drawing.Color.LightYellow
        fp_BookerFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_BookerFax"))
        fp_BookerFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_BookerFax.Location = New System.Drawing.Point(360, 56)
        fp_BookerFax.MaxLength = 30
        fp_BookerFax.Name = "fp_BookerFax"
        fp_BookerFax.Size = New System.Drawing.Size(200, 20)
        fp_BookerFax.TabIndex = 37
        fp_BookerFax.Tag = "INPUT"
        fp_BookerFax.Text = "fp_BookerFax"
        '
        'fp_BookerCell
        '
        fp_BookerCell.BackColor = System.Drawing.Color.LightYellow
        fp_BookerCell.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "fp_BookerCell"))
        fp_BookerCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        fp_BookerCell.Location = New System.Drawing.Point(360, 32)
        fp_BookerCell.MaxLength = 30
        fp_BookerCell.Name = "fp_BookerCell"
        fp_BookerCell.Size = New System.Drawing.Size(200, 20)
        fp_BookerCell.TabIndex = 36
        fp_BookerCell.Tag = "INPUT"
        fp_BookerCell.Text = "fp_BookerCell"
        '
        'Label23
        '
        Label23.Location = New System.Drawing.Point(288, 35)
        Label23.Name = "Label23"
    End Sub

#End Region
End Class
