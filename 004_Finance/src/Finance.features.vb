Option Strict Off
Option Explicit On 

Partial Public Class daldelorFlightTicket
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorFlightTicket))
        Me.DataGridTextBoxColumn25.MappingName = "ftpay_CreditCardType"
        Me.DataGridTextBoxColumn25.Width = 75
        Me.DataGridTextBoxColumn26.Format = ""
        Me.DataGridTextBoxColumn26.FormatInfo = Nothing
        Me.DataGridTextBoxColumn26.HeaderText = "Kártyaszám"
        Me.DataGridTextBoxColumn26.MappingName = "ftpay_CreditCardNumber"
        Me.DataGridTextBoxColumn26.Width = 120
        Me.DataGridTextBoxColumn27.Format = ""
        Me.DataGridTextBoxColumn27.FormatInfo = Nothing
        Me.DataGridTextBoxColumn27.HeaderText = "Lejárat"
        Me.DataGridTextBoxColumn27.MappingName = "ftpay_CreditCardExpiry"
        Me.DataGridTextBoxColumn27.Width = 75
        Me.DataGridTextBoxColumn28.Format = ""
        Me.DataGridTextBoxColumn28.FormatInfo = Nothing
        Me.DataGridTextBoxColumn28.HeaderText = "Elfogadó kód"
        Me.DataGridTextBoxColumn28.MappingName = "ftpay_CreditCardApproval"
        Me.DataGridTextBoxColumn28.Width = 70
        Me.Label49.Location = New System.Drawing.Point(272, 251)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(160, 16)
        Me.Label49.TabIndex = 10
        Me.Label49.Text = "Lejárat:"
        Me.SavePaymentBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavePaymentBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SavePaymentBTN.ImageIndex = 3
        Me.SavePaymentBTN.ImageList = Me.ImageList
        Me.SavePaymentBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SavePaymentBTN.Location = New System.Drawing.Point(376, 352)
        Me.SavePaymentBTN.Name = "SavePaymentBTN"
        Me.SavePaymentBTN.Size = New System.Drawing.Size(88, 24)
        Me.SavePaymentBTN.TabIndex = 29
        Me.SavePaymentBTN.Tag = ""
        Me.SavePaymentBTN.Text = "    Mentés"
        Me.SavePaymentBTN.Visible = False
        Me.DeletePaymentBTN.Enabled = False
        Me.DeletePaymentBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeletePaymentBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeletePaymentBTN.ImageIndex = 2
        Me.DeletePaymentBTN.ImageList = Me.ImageList
        Me.DeletePaymentBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DeletePaymentBTN.Location = New System.Drawing.Point(472, 352)
        Me.DeletePaymentBTN.Name = "DeletePaymentBTN"
        Me.DeletePaymentBTN.Size = New System.Drawing.Size(88, 24)
        Me.DeletePaymentBTN.TabIndex = 28
        Me.DeletePaymentBTN.Tag = ""
        Me.DeletePaymentBTN.Text = "    Törlés"
        Me.CancelPaymentBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelPaymentBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelPaymentBTN.ImageIndex = 4
        Me.CancelPaymentBTN.ImageList = Me.ImageList
        Me.CancelPaymentBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelPaymentBTN.Location = New System.Drawing.Point(472, 352)
        Me.CancelPaymentBTN.Name = "CancelPaymentBTN"
        Me.CancelPaymentBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelPaymentBTN.TabIndex = 30
        Me.CancelPaymentBTN.Tag = ""
        Me.CancelPaymentBTN.Text = "    Mégse"
        Me.CancelPaymentBTN.Visible = False
        Me.FlightTicketGrid.AllowNavigation = False
        Me.FlightTicketGrid.AllowSorting = False
        Me.FlightTicketGrid.CaptionForeColor = System.Drawing.Color.FromArgb(255, 255, 225)
        Me.FlightTicketGrid.CaptionText = "Szolgáltatások"
        Me.FlightTicketGrid.CaptionVisible = False
        Me.FlightTicketGrid.DataMember = ""
        Me.FlightTicketGrid.DataSource = Me.ParentView
        Me.FlightTicketGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlightTicketGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FlightTicketGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.FlightTicketGrid.Location = New System.Drawing.Point(0, 0)
        Me.FlightTicketGrid.Name = "FlightTicketGrid"
        Me.FlightTicketGrid.ReadOnly = True
        Me.FlightTicketGrid.RowHeaderWidth = 15
        Me.FlightTicketGrid.Size = New System.Drawing.Size(578, 110)
        Me.FlightTicketGrid.TabIndex = 259
        ' Named before it is added: two unnamed styles in one grid collide.
        Me.DataGridTableStyle1.MappingName = "istFlightTicket"
        Me.FlightTicketGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1, Me.DataGridTableStyle2})
        Me.FlightTicketGrid.Tag = "CONTROL"
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.FromArgb(255, 255, 225)
        Me.DataGridTableStyle1.DataGrid = Me.FlightTicketGrid
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn5, Me.DataGridBoolColumn1, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn16, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "istFlightTicket"
        Me.DataGridTableStyle1.RowHeaderWidth = 15
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.MappingName = "ft_UniId"
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.Width = 0
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.FalseValue = False
        Me.DataGridBoolColumn1.MappingName = "selected"
        Me.DataGridBoolColumn1.NullText = ""
        Me.DataGridBoolColumn1.NullValue = resources.GetObject("DataGridBoolColumn1.NullValue")
        Me.DataGridBoolColumn1.TrueValue = "True"
        Me.DataGridBoolColumn1.Width = 30
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Jegyszám"
        Me.DataGridTextBoxColumn1.MappingName = "ft_Number"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 80
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Utas"
        Me.DataGridTextBoxColumn2.MappingName = "ft_PassangerName"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 165
        Me.DataGridTextBoxColumn16.Format = ""
        Me.DataGridTextBoxColumn16.FormatInfo = Nothing
        Me.DataGridTextBoxColumn16.HeaderText = "Kiállítás"
        Me.DataGridTextBoxColumn16.MappingName = "ft_MakeOutDate"
        Me.DataGridTextBoxColumn16.Width = 101
        Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn3.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Jegyár (HUF)."
        Me.DataGridTextBoxColumn3.MappingName = "ft_PriceHUF"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 75
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn4.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "TAX."
        Me.DataGridTextBoxColumn4.MappingName = "ft_TAX"
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 75
        Me.DataGridTableStyle2.AllowSorting = False
        Me.DataGridTableStyle2.BackColor = System.Drawing.Color.FromArgb(255, 255, 225)
        Me.DataGridTableStyle2.DataGrid = Me.FlightTicketGrid
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn11, Me.DataGridTextBoxColumn7, Me.DataGridTextBoxColumn8, Me.DataGridTextBoxColumn22, Me.DataGridTextBoxColumn9, Me.DataGridTextBoxColumn10})
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle2.MappingName = ""
        Me.DataGridTableStyle2.ReadOnly = True
        Me.DataGridTableStyle2.RowHeaderWidth = 15
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.MappingName = "ft_UniId"
        Me.DataGridTextBoxColumn6.NullText = ""
        Me.DataGridTextBoxColumn6.Width = 0
        Me.DataGridTextBoxColumn11.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn11.Format = ""
        Me.DataGridTextBoxColumn11.FormatInfo = Nothing
        Me.DataGridTextBoxColumn11.HeaderText = "Típ."
        Me.DataGridTextBoxColumn11.MappingName = "ft_Type"
        Me.DataGridTextBoxColumn11.NullText = ""
        Me.DataGridTextBoxColumn11.Width = 30
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = "Jegyszám"
        Me.DataGridTextBoxColumn7.MappingName = "ft_Number"
        Me.DataGridTextBoxColumn7.NullText = ""
        Me.DataGridTextBoxColumn7.Width = 80
        Me.DataGridTextBoxColumn8.Format = ""
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = "Utas"
        Me.DataGridTextBoxColumn8.MappingName = "ft_PassangerName"
        Me.DataGridTextBoxColumn8.NullText = ""
        Me.DataGridTextBoxColumn8.Width = 165
        Me.DataGridTextBoxColumn22.Format = ""
        Me.DataGridTextBoxColumn22.FormatInfo = Nothing
        Me.DataGridTextBoxColumn22.HeaderText = "Kiállítás"
        Me.DataGridTextBoxColumn22.MappingName = "ft_MakeOutDate"
        Me.DataGridTextBoxColumn22.Width = 101
        Me.DataGridTextBoxColumn9.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn9.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.HeaderText = "Jegyár (HUF)."
        Me.DataGridTextBoxColumn9.MappingName = "ft_PriceHUF"
        Me.DataGridTextBoxColumn9.NullText = ""
        Me.DataGridTextBoxColumn9.Width = 75
        Me.DataGridTextBoxColumn10.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn10.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = "TAX."
        Me.DataGridTextBoxColumn10.MappingName = "ft_TAX"
        Me.DataGridTextBoxColumn10.NullText = ""
        Me.DataGridTextBoxColumn10.Width = 75
        Me.FilterOffBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FilterOffBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FilterOffBTN.Location = New System.Drawing.Point(504, 112)
        Me.FilterOffBTN.Name = "FilterOffBTN"
        Me.FilterOffBTN.Size = New System.Drawing.Size(64, 20)
        Me.FilterOffBTN.TabIndex = 260
        Me.FilterOffBTN.Text = "Összes"
        Me.FilterOnBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FilterOnBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FilterOnBTN.Location = New System.Drawing.Point(440, 112)
        Me.FilterOnBTN.Name = "FilterOnBTN"
        Me.FilterOnBTN.Size = New System.Drawing.Size(64, 20)
        Me.FilterOnBTN.TabIndex = 261
        Me.FilterOnBTN.Text = "Szűrés"
        Me.FlightTicketDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.FlightTicketDA.InsertCommand = Me.SqlInsertCommand1
        Me.FlightTicketDA.SelectCommand = Me.SqlSelectCommand1
        Me.FlightTicketDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istFlightTicket", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ft_UniId", "ft_UniId"), New System.Data.Common.DataColumnMapping("ft_SysActive", "ft_SysActive"), New System.Data.Common.DataColumnMapping("ft_Type", "ft_Type"), New System.Data.Common.DataColumnMapping("ft_airlines_UniId", "ft_airlines_UniId"), New System.Data.Common.DataColumnMapping("ft_inv_UniId", "ft_inv_UniId"), New System.Data.Common.DataColumnMapping("ft_user_TechId", "ft_user_TechId"), New System.Data.Common.DataColumnMapping("ft_office_TechId", "ft_office_TechId"), New System.Data.Common.DataColumnMapping("ft_MakeOutDate", "ft_MakeOutDate"), New System.Data.Common.DataColumnMapping("ft_Number", "ft_Number"), New System.Data.Common.DataColumnMapping("ft_Price", "ft_Price"), New System.Data.Common.DataColumnMapping("ft_Discount", "ft_Discount"), New System.Data.Common.DataColumnMapping("ft_DiscountPercent", "ft_DiscountPercent"), New System.Data.Common.DataColumnMapping("ft_TAX", "ft_TAX"), New System.Data.Common.DataColumnMapping("ft_TAXExtra", "ft_TAXExtra"), New System.Data.Common.DataColumnMapping("ft_PassangerName", "ft_PassangerName"), New System.Data.Common.DataColumnMapping("ft_PassangerType", "ft_PassangerType"), New System.Data.Common.DataColumnMapping("ft_Route", "ft_Route"), New System.Data.Common.DataColumnMapping("ft_destcountry_UniId", "ft_destcountry_UniId"), New System.Data.Common.DataColumnMapping("ft_Distance", "ft_Distance"), New System.Data.Common.DataColumnMapping("ft_Comment", "ft_Comment"), New System.Data.Common.DataColumnMapping("ft_ExtraPrice", "ft_ExtraPrice"), New System.Data.Common.DataColumnMapping("ft_cashrecdet_TechId", "ft_cashrecdet_TechId"), New System.Data.Common.DataColumnMapping("ft_Segments", "ft_Segments"), New System.Data.Common.DataColumnMapping("ft_ImportFile", "ft_ImportFile"), New System.Data.Common.DataColumnMapping("ft_ImportDate", "ft_ImportDate"), New System.Data.Common.DataColumnMapping("ft_curr_UniId", "ft_curr_UniId"), New System.Data.Common.DataColumnMapping("ft_qualara_UniId", "ft_qualara_UniId"), New System.Data.Common.DataColumnMapping("ft_paymode_UniId", "ft_paymode_UniId"), New System.Data.Common.DataColumnMapping("ft_NotInvoice", "ft_NotInvoice"), New System.Data.Common.DataColumnMapping("ft_ExchangeType", "ft_ExchangeType"), New System.Data.Common.DataColumnMapping("ft_RegistrationFee", "ft_RegistrationFee"), New System.Data.Common.DataColumnMapping("ft_Class", "ft_Class"), New System.Data.Common.DataColumnMapping("ft_DepartureDate", "ft_DepartureDate")})})
        Me.FlightTicketDA.UpdateCommand = Me.SqlUpdateCommand1
        Me.SqlDeleteCommand1.CommandText = "[istFlightTicketSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ft_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ft_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlInsertCommand1.CommandText = "[istFlightTicketSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_SysActive", System.Data.SqlDbType.Bit, 1, "ft_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Type", System.Data.SqlDbType.VarChar, 1, "ft_Type"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_airlines_UniId", System.Data.SqlDbType.Int, 4, "ft_airlines_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_inv_UniId", System.Data.SqlDbType.Int, 4, "ft_inv_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_user_TechId", System.Data.SqlDbType.Int, 4, "ft_user_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_office_TechId", System.Data.SqlDbType.Int, 4, "ft_office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_bookinguser_TechId", System.Data.SqlDbType.Int, 4, "ft_bookinguser_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_bookingoffice_TechId", System.Data.SqlDbType.Int, 4, "ft_bookingoffice_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_MakeOutDate", System.Data.SqlDbType.DateTime, 8, "ft_MakeOutDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Number", System.Data.SqlDbType.NVarChar, 10, "ft_Number"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Price", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_Price", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Discount", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_Discount", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_DiscountPercent", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_DiscountPercent", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_TAX", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_TAX", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_TAXExtra", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_TAXExtra", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_PassangerName", System.Data.SqlDbType.NVarChar, 100, "ft_PassangerName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_PassangerType", System.Data.SqlDbType.VarChar, 1, "ft_PassangerType"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Route", System.Data.SqlDbType.NVarChar, 200, "ft_Route"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_destcountry_UniId", System.Data.SqlDbType.Int, 4, "ft_destcountry_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Distance", System.Data.SqlDbType.Int, 4, "ft_Distance"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Comment", System.Data.SqlDbType.NVarChar, 1000, "ft_Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_cashrecdet_TechId", System.Data.SqlDbType.Int, 4, "ft_cashrecdet_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Segments", System.Data.SqlDbType.Int, 4, "ft_Segments"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ImportFile", System.Data.SqlDbType.NVarChar, 50, "ft_ImportFile"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ImportDate", System.Data.SqlDbType.DateTime, 8, "ft_ImportDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_curr_UniId", System.Data.SqlDbType.Int, 4, "ft_curr_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_qualara_UniId", System.Data.SqlDbType.Int, 4, "ft_qualara_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_paymode_UniId", System.Data.SqlDbType.Int, 4, "ft_paymode_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_NotInvoice", System.Data.SqlDbType.Bit, 1, "ft_NotInvoice"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ExchangeType", System.Data.SqlDbType.VarChar, 1, "ft_ExchangeType"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_RegistrationFee", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_RegistrationFee", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_class_UniId", System.Data.SqlDbType.Int, 4, "ft_class_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_DepartureDate", System.Data.SqlDbType.DateTime, 8, "ft_DepartureDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_RecordLocator", System.Data.SqlDbType.NVarChar, 10, "ft_RecordLocator"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_TransactionNumber", System.Data.SqlDbType.Int, 4, "ft_TransactionNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_TourCode", System.Data.SqlDbType.NVarChar, 20, "ft_TourCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ElectronicTicket", System.Data.SqlDbType.Bit, 1, "ft_ElectronicTicket"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ConnectingNumber", System.Data.SqlDbType.NVarChar, 5, "ft_ConnectingNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Discount2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_Discount2", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ManualPricing", System.Data.SqlDbType.Bit, 1, "ft_ManualPricing"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_GlobalFares", System.Data.SqlDbType.Bit, 1, "ft_GlobalFares"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_STP", System.Data.SqlDbType.Bit, 1, "ft_STP"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ExchangeNumber", System.Data.SqlDbType.NVarChar, 10, "ft_ExchangeNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_PriceExtra", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_PriceExtra", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_HandlingFee", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_HandlingFee", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_FreeText", System.Data.SqlDbType.NText, 16, "ft_FreeText"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_GroupName", System.Data.SqlDbType.NVarChar, 50, "ft_GroupName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_PriceHUF", System.Data.SqlDbType.Decimal, 4, "ft_PriceHUF"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_client_TechId", System.Data.SqlDbType.Int, 4, "ft_client_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_PositionNumber", System.Data.SqlDbType.NVarChar, 30, "ft_PositionNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_MISRC", System.Data.SqlDbType.NVarChar, 30, "ft_MISRC"))
        Me.SqlSelectCommand1.CommandText = "[istFlightTicketSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FilterSQL", System.Data.SqlDbType.NVarChar, 200))
        Me.SqlUpdateCommand1.CommandText = "[istFlightTicketSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_SysActive", System.Data.SqlDbType.Bit, 1, "ft_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Type", System.Data.SqlDbType.VarChar, 1, "ft_Type"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_airlines_UniId", System.Data.SqlDbType.Int, 4, "ft_airlines_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_inv_UniId", System.Data.SqlDbType.Int, 4, "ft_inv_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_user_TechId", System.Data.SqlDbType.Int, 4, "ft_user_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_office_TechId", System.Data.SqlDbType.Int, 4, "ft_office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_MakeOutDate", System.Data.SqlDbType.DateTime, 8, "ft_MakeOutDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Number", System.Data.SqlDbType.NVarChar, 10, "ft_Number"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Price", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_Price", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Discount", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_Discount", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_DiscountPercent", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_DiscountPercent", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_TAX", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_TAX", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_TAXExtra", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_TAXExtra", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_PassangerName", System.Data.SqlDbType.NVarChar, 100, "ft_PassangerName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_PassangerType", System.Data.SqlDbType.VarChar, 1, "ft_PassangerType"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Route", System.Data.SqlDbType.NVarChar, 200, "ft_Route"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_destcountry_UniId", System.Data.SqlDbType.Int, 4, "ft_destcountry_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Distance", System.Data.SqlDbType.Int, 4, "ft_Distance"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Comment", System.Data.SqlDbType.NVarChar, 1000, "ft_Comment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_cashrecdet_TechId", System.Data.SqlDbType.Int, 4, "ft_cashrecdet_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Segments", System.Data.SqlDbType.Int, 4, "ft_Segments"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ImportFile", System.Data.SqlDbType.NVarChar, 50, "ft_ImportFile"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ImportDate", System.Data.SqlDbType.DateTime, 8, "ft_ImportDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_curr_UniId", System.Data.SqlDbType.Int, 4, "ft_curr_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_qualara_UniId", System.Data.SqlDbType.Int, 4, "ft_qualara_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_paymode_UniId", System.Data.SqlDbType.Int, 4, "ft_paymode_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_NotInvoice", System.Data.SqlDbType.Bit, 1, "ft_NotInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ExchangeType", System.Data.SqlDbType.VarChar, 1, "ft_ExchangeType"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_RegistrationFee", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_RegistrationFee", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_class_UniId", System.Data.SqlDbType.Int, 4, "ft_class_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_DepartureDate", System.Data.SqlDbType.DateTime, 8, "ft_DepartureDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ft_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ft_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_UniId", System.Data.SqlDbType.Int, 4, "ft_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_RecordLocator", System.Data.SqlDbType.NVarChar, 10, "ft_RecordLocator"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_TransactionNumber", System.Data.SqlDbType.Int, 4, "ft_TransactionNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_TourCode", System.Data.SqlDbType.NVarChar, 20, "ft_TourCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ElectronicTicket", System.Data.SqlDbType.Bit, 1, "ft_ElectronicTicket"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ConnectingNumber", System.Data.SqlDbType.NVarChar, 5, "ft_ConnectingNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_Discount2", System.Data.SqlDbType.Int, 4, "ft_Discount2"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_bookinguser_TechId", System.Data.SqlDbType.Int, 4, "ft_bookinguser_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_bookingoffice_TechId", System.Data.SqlDbType.Int, 4, "ft_bookingoffice_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ManualPricing", System.Data.SqlDbType.Bit, 1, "ft_ManualPricing"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_GlobalFares", System.Data.SqlDbType.Bit, 1, "ft_GlobalFares"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_STP", System.Data.SqlDbType.Bit, 1, "ft_STP"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_ExchangeNumber", System.Data.SqlDbType.NVarChar, 10, "ft_ExchangeNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_PriceExtra", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_PriceExtra", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_HandlingFee", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ft_HandlingFee", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_FreeText", System.Data.SqlDbType.NText, 16, "ft_FreeText"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_GroupName", System.Data.SqlDbType.NVarChar, 50, "ft_GroupName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_PriceHUF", System.Data.SqlDbType.Decimal, 4, "ft_PriceHUF"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_client_TechId", System.Data.SqlDbType.Int, 4, "ft_client_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_PositionNumber", System.Data.SqlDbType.NVarChar, 30, "ft_PositionNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ft_MISRC", System.Data.SqlDbType.NVarChar, 30, "ft_MISRC"))
        Me.FlightTicketSegmentsDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.FlightTicketSegmentsDA.InsertCommand = Me.SqlInsertCommand2
        Me.FlightTicketSegmentsDA.SelectCommand = Me.SqlSelectCommand2
        Me.FlightTicketSegmentsDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istFlightTicketSegments", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ftseg_UniId", "ftseg_UniId"), New System.Data.Common.DataColumnMapping("ftseg_ft_UniId", "ftseg_ft_UniId"), New System.Data.Common.DataColumnMapping("ftseg_NoOfSegment", "ftseg_NoOfSegment"), New System.Data.Common.DataColumnMapping("ftseg_Departure", "ftseg_Departure"), New System.Data.Common.DataColumnMapping("ftseg_Arrival", "ftseg_Arrival"), New System.Data.Common.DataColumnMapping("ftseg_Class", "ftseg_Class"), New System.Data.Common.DataColumnMapping("ftseg_FlyTime", "ftseg_FlyTime"), New System.Data.Common.DataColumnMapping("ftseg_AirlineQUALARA", "ftseg_AirlineQUALARA"), New System.Data.Common.DataColumnMapping("ftseg_DepartureDate", "ftseg_DepartureDate")})})
        Me.FlightTicketSegmentsDA.UpdateCommand = Me.SqlUpdateCommand2
        Me.SqlDeleteCommand2.CommandText = "[istFlightTicketSegmentsSP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ftseg_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ftseg_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlInsertCommand2.CommandText = "[istFlightTicketSegmentsSP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_ft_UniId", System.Data.SqlDbType.Int, 4, "ftseg_ft_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_NoOfSegment", System.Data.SqlDbType.TinyInt, 1, "ftseg_NoOfSegment"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_departureairport_UniId", System.Data.SqlDbType.Int, 4, "ftseg_departureairport_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_arrivalairport_UniId", System.Data.SqlDbType.Int, 4, "ftseg_arrivalairport_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_Class", System.Data.SqlDbType.NVarChar, 1, "ftseg_Class"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_FlyTime", System.Data.SqlDbType.SmallInt, 2, "ftseg_FlyTime"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_AirlineQUALARA", System.Data.SqlDbType.NVarChar, 2, "ftseg_AirlineQUALARA"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_DepartureDate", System.Data.SqlDbType.DateTime, 8, "ftseg_DepartureDate"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_FareBase", System.Data.SqlDbType.NVarChar, 50, "ftseg_FareBase"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_Aircraft", System.Data.SqlDbType.NVarChar, 5, "ftseg_Aircraft"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_FlightNo", System.Data.SqlDbType.NVarChar, 5, "ftseg_FlightNo"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_Baggage", System.Data.SqlDbType.NVarChar, 5, "ftseg_Baggage"))
        Me.SqlSelectCommand2.CommandText = "[istFlightTicketSegmentsSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_ft_UniId", System.Data.SqlDbType.Int, 4, "ftseg_ft_UniId"))
        Me.SqlUpdateCommand2.CommandText = "[istFlightTicketSegmentsSP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_ft_UniId", System.Data.SqlDbType.Int, 4, "ftseg_ft_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_NoOfSegment", System.Data.SqlDbType.TinyInt, 1, "ftseg_NoOfSegment"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_departureairport_UniId", System.Data.SqlDbType.Int, 4, "ftseg_departureairport_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_arrivalairport_UniId", System.Data.SqlDbType.Int, 4, "ftseg_arrivalairport_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_Class", System.Data.SqlDbType.NVarChar, 1, "ftseg_Class"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_FlyTime", System.Data.SqlDbType.SmallInt, 2, "ftseg_FlyTime"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_AirlineQUALARA", System.Data.SqlDbType.NVarChar, 2, "ftseg_AirlineQUALARA"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_DepartureDate", System.Data.SqlDbType.DateTime, 8, "ftseg_DepartureDate"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ftseg_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ftseg_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_UniId", System.Data.SqlDbType.Int, 4, "ftseg_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_FareBase", System.Data.SqlDbType.NVarChar, 50, "ftseg_FareBase"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_Aircraft", System.Data.SqlDbType.NVarChar, 5, "ftseg_Aircraft"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_FlightNo", System.Data.SqlDbType.NVarChar, 5, "ftseg_FlightNo"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ftseg_Baggage", System.Data.SqlDbType.NVarChar, 5, "ftseg_Baggage"))
        Me.FlightTicketTaxDA.DeleteCommand = Me.SqlDeleteCommand3
        Me.FlightTicketTaxDA.InsertCommand = Me.SqlInsertCommand3
        Me.FlightTicketTaxDA.SelectCommand = Me.SqlSelectCommand3
        Me.FlightTicketTaxDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istFlightTicketTax", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("fttax_UniId", "fttax_UniId"), New System.Data.Common.DataColumnMapping("fttax_ft_UniId", "fttax_ft_UniId"), New System.Data.Common.DataColumnMapping("fttax_Type", "fttax_Type"), New System.Data.Common.DataColumnMapping("fttax_Amount", "fttax_Amount")})})
        Me.FlightTicketTaxDA.UpdateCommand = Me.SqlUpdateCommand3
        Me.SqlDeleteCommand3.CommandText = "[istFlightTicketTaxSP_Delete]"
        Me.SqlDeleteCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand3.Connection = Me.Connection
        Me.SqlDeleteCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fttax_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fttax_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlInsertCommand3.CommandText = "[istFlightTicketTaxSP_Insert]"
        Me.SqlInsertCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand3.Connection = Me.Connection
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fttax_ft_UniId", System.Data.SqlDbType.Int, 4, "fttax_ft_UniId"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fttax_Type", System.Data.SqlDbType.VarChar, 2, "fttax_Type"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fttax_Amount", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "fttax_Amount", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand3.CommandText = "[istFlightTicketTaxSP_Select]"
        Me.SqlSelectCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand3.Connection = Me.Connection
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fttax_ft_UniId", System.Data.SqlDbType.Int, 4, "fttax_ft_UniId"))
        Me.SqlUpdateCommand3.CommandText = "[istFlightTicketTaxSP_Update]"
        Me.SqlUpdateCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand3.Connection = Me.Connection
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fttax_ft_UniId", System.Data.SqlDbType.Int, 4, "fttax_ft_UniId"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fttax_Type", System.Data.SqlDbType.VarChar, 2, "fttax_Type"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fttax_Amount", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(18, Byte), CType(2, Byte), "fttax_Amount", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fttax_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fttax_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fttax_UniId", System.Data.SqlDbType.Int, 4, "fttax_UniId"))
        Me.Label45.Location = New System.Drawing.Point(32, 139)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(88, 16)
        Me.Label45.TabIndex = 262
        Me.Label45.Text = "Check digit:"
        Me.Label46.Location = New System.Drawing.Point(136, 139)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(200, 16)
        Me.Label46.TabIndex = 265
        Me.Label46.Text = "Utas típus:"
        Me.CheckDigitNE.BackColor = System.Drawing.Color.LightYellow
        Me.CheckDigitNE.CustomFormat = "0"
        Me.CheckDigitNE.DataType = GetType(Byte)
        Me.CheckDigitNE.Enabled = False
        Me.ErrorProvider.SetError(Me.CheckDigitNE, "jjj")
        Me.CheckDigitNE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckDigitNE.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconPadding(Me.CheckDigitNE, -100)
        Me.CheckDigitNE.Location = New System.Drawing.Point(96, 136)
        Me.CheckDigitNE.MaxLength = 1
        Me.CheckDigitNE.Name = "CheckDigitNE"
        Me.CheckDigitNE.Size = New System.Drawing.Size(16, 20)
        Me.CheckDigitNE.TabIndex = 20
        Me.CheckDigitNE.Tag = Nothing
        Me.CheckDigitNE.Value = CType(0, Byte)
        Me.CheckDigitNE.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        Me.c_ft_PassangerType.BackColor = System.Drawing.Color.LightYellow
        Me.c_ft_PassangerType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "ft_PassangerType"))
        Me.c_ft_PassangerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider.SetError(Me.c_ft_PassangerType, "jjj")
        Me.c_ft_PassangerType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconPadding(Me.c_ft_PassangerType, 1)
    End Sub


#End Region

End Class
