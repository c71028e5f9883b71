Partial Public Class daldelorInsuranceInvoice
    Inherits CaltaVik.DataForm

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorInsuranceInvoice))
        Me.c_FoglalasSzam.setNullValue = CType(resources.GetObject("c_FoglalasSzam.setNullValue"), System.DBNull)
        Me.c_FoglalasSzam.Size = CType(resources.GetObject("c_FoglalasSzam.Size"), System.Drawing.Size)
        Me.c_FoglalasSzam.TabIndex = CType(resources.GetObject("c_FoglalasSzam.TabIndex"), Integer)
        Me.c_FoglalasSzam.Tag = "SEARCH"
        Me.c_FoglalasSzam.Text = resources.GetString("c_FoglalasSzam.Text")
        Me.c_FoglalasSzam.TextAlign = CType(resources.GetObject("c_FoglalasSzam.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.c_FoglalasSzam.Visible = CType(resources.GetObject("c_FoglalasSzam.Visible"), Boolean)
        Me.c_FoglalasSzam.WordWrap = CType(resources.GetObject("c_FoglalasSzam.WordWrap"), Boolean)
        Me.c_PoziSzam.AccessibleDescription = resources.GetString("c_PoziSzam.AccessibleDescription")
        Me.c_PoziSzam.AccessibleName = resources.GetString("c_PoziSzam.AccessibleName")
        Me.c_PoziSzam.Anchor = CType(resources.GetObject("c_PoziSzam.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c_PoziSzam.AutoSize = CType(resources.GetObject("c_PoziSzam.AutoSize"), Boolean)
        Me.c_PoziSzam.BackColor = System.Drawing.Color.LightYellow
        Me.c_PoziSzam.BackgroundImage = CType(resources.GetObject("c_PoziSzam.BackgroundImage"), System.Drawing.Image)
        Me.c_PoziSzam.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "PoziSzam"))
        Me.c_PoziSzam.Dock = CType(resources.GetObject("c_PoziSzam.Dock"), System.Windows.Forms.DockStyle)
        Me.c_PoziSzam.Enabled = CType(resources.GetObject("c_PoziSzam.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.c_PoziSzam, resources.GetString("c_PoziSzam.Error"))
        Me.c_PoziSzam.Font = CType(resources.GetObject("c_PoziSzam.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.c_PoziSzam, CType(resources.GetObject("c_PoziSzam.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.c_PoziSzam, CType(resources.GetObject("c_PoziSzam.IconPadding"), Integer))
        Me.c_PoziSzam.ImeMode = CType(resources.GetObject("c_PoziSzam.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c_PoziSzam.Location = CType(resources.GetObject("c_PoziSzam.Location"), System.Drawing.Point)
        Me.c_PoziSzam.MaxLength = CType(resources.GetObject("c_PoziSzam.MaxLength"), Integer)
        Me.c_PoziSzam.Multiline = CType(resources.GetObject("c_PoziSzam.Multiline"), Boolean)
        Me.c_PoziSzam.Name = "c_PoziSzam"
        Me.c_PoziSzam.PasswordChar = CType(resources.GetObject("c_PoziSzam.PasswordChar"), Char)
        Me.c_PoziSzam.RightToLeft = CType(resources.GetObject("c_PoziSzam.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c_PoziSzam.ScrollBars = CType(resources.GetObject("c_PoziSzam.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.c_PoziSzam.setNullValue = CType(resources.GetObject("c_PoziSzam.setNullValue"), System.DBNull)
        Me.c_PoziSzam.Size = CType(resources.GetObject("c_PoziSzam.Size"), System.Drawing.Size)
        Me.c_PoziSzam.TabIndex = CType(resources.GetObject("c_PoziSzam.TabIndex"), Integer)
        Me.c_PoziSzam.Tag = "SEARCH"
        Me.c_PoziSzam.Text = resources.GetString("c_PoziSzam.Text")
        Me.c_PoziSzam.TextAlign = CType(resources.GetObject("c_PoziSzam.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.c_PoziSzam.Visible = CType(resources.GetObject("c_PoziSzam.Visible"), Boolean)
        Me.c_PoziSzam.WordWrap = CType(resources.GetObject("c_PoziSzam.WordWrap"), Boolean)
        Me.Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Me.Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label15, resources.GetString("Label15.Error"))
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label15, CType(resources.GetObject("Label15.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label15, CType(resources.GetObject("Label15.IconPadding"), Integer))
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label6, resources.GetString("Label6.Error"))
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label6, CType(resources.GetObject("Label6.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label6, CType(resources.GetObject("Label6.IconPadding"), Integer))
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        Me.FinanceInfoGridInsurance1.AccessibleDescription = resources.GetString("FinanceInfoGridInsurance1.AccessibleDescription")
        Me.FinanceInfoGridInsurance1.AccessibleName = resources.GetString("FinanceInfoGridInsurance1.AccessibleName")
        Me.FinanceInfoGridInsurance1.Anchor = CType(resources.GetObject("FinanceInfoGridInsurance1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.FinanceInfoGridInsurance1.AutoScroll = CType(resources.GetObject("FinanceInfoGridInsurance1.AutoScroll"), Boolean)
        Me.FinanceInfoGridInsurance1.AutoScrollMargin = CType(resources.GetObject("FinanceInfoGridInsurance1.AutoScrollMargin"), System.Drawing.Size)
        Me.FinanceInfoGridInsurance1.AutoScrollMinSize = CType(resources.GetObject("FinanceInfoGridInsurance1.AutoScrollMinSize"), System.Drawing.Size)
        Me.FinanceInfoGridInsurance1.BackgroundImage = CType(resources.GetObject("FinanceInfoGridInsurance1.BackgroundImage"), System.Drawing.Image)
        Me.FinanceInfoGridInsurance1.Dock = CType(resources.GetObject("FinanceInfoGridInsurance1.Dock"), System.Windows.Forms.DockStyle)
        Me.FinanceInfoGridInsurance1.Enabled = CType(resources.GetObject("FinanceInfoGridInsurance1.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.FinanceInfoGridInsurance1, resources.GetString("FinanceInfoGridInsurance1.Error"))
        Me.FinanceInfoGridInsurance1.Font = CType(resources.GetObject("FinanceInfoGridInsurance1.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.FinanceInfoGridInsurance1, CType(resources.GetObject("FinanceInfoGridInsurance1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.FinanceInfoGridInsurance1, CType(resources.GetObject("FinanceInfoGridInsurance1.IconPadding"), Integer))
        Me.FinanceInfoGridInsurance1.ImeMode = CType(resources.GetObject("FinanceInfoGridInsurance1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.FinanceInfoGridInsurance1.Location = CType(resources.GetObject("FinanceInfoGridInsurance1.Location"), System.Drawing.Point)
        Me.FinanceInfoGridInsurance1.Name = "FinanceInfoGridInsurance1"
        Me.FinanceInfoGridInsurance1.ParentId = 0
        Me.FinanceInfoGridInsurance1.PriceBaseCurrencyName = Nothing
        Me.FinanceInfoGridInsurance1.PriceBaseCurrUniId = 0
        Me.FinanceInfoGridInsurance1.PrintViewTable = Nothing
        Me.FinanceInfoGridInsurance1.ReportFilename = Nothing
        Me.FinanceInfoGridInsurance1.RightToLeft = CType(resources.GetObject("FinanceInfoGridInsurance1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.FinanceInfoGridInsurance1.Size = CType(resources.GetObject("FinanceInfoGridInsurance1.Size"), System.Drawing.Size)
        Me.FinanceInfoGridInsurance1.TabIndex = CType(resources.GetObject("FinanceInfoGridInsurance1.TabIndex"), Integer)
        Me.FinanceInfoGridInsurance1.Visible = CType(resources.GetObject("FinanceInfoGridInsurance1.Visible"), Boolean)
        Me.PayInBTN.AccessibleDescription = resources.GetString("PayInBTN.AccessibleDescription")
        Me.PayInBTN.AccessibleName = resources.GetString("PayInBTN.AccessibleName")
        Me.PayInBTN.Anchor = CType(resources.GetObject("PayInBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PayInBTN.BackgroundImage = CType(resources.GetObject("PayInBTN.BackgroundImage"), System.Drawing.Image)
        Me.PayInBTN.Dock = CType(resources.GetObject("PayInBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.PayInBTN.Enabled = CType(resources.GetObject("PayInBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.PayInBTN, resources.GetString("PayInBTN.Error"))
        Me.PayInBTN.FlatStyle = CType(resources.GetObject("PayInBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.PayInBTN.Font = CType(resources.GetObject("PayInBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.PayInBTN, CType(resources.GetObject("PayInBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.PayInBTN, CType(resources.GetObject("PayInBTN.IconPadding"), Integer))
        Me.PayInBTN.Image = CType(resources.GetObject("PayInBTN.Image"), System.Drawing.Image)
        Me.PayInBTN.ImageAlign = CType(resources.GetObject("PayInBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.PayInBTN.ImageIndex = CType(resources.GetObject("PayInBTN.ImageIndex"), Integer)
        Me.PayInBTN.ImageList = Me.ImageList
        Me.PayInBTN.ImeMode = CType(resources.GetObject("PayInBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PayInBTN.Location = CType(resources.GetObject("PayInBTN.Location"), System.Drawing.Point)
        Me.PayInBTN.Name = "PayInBTN"
        Me.PayInBTN.RightToLeft = CType(resources.GetObject("PayInBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PayInBTN.Size = CType(resources.GetObject("PayInBTN.Size"), System.Drawing.Size)
        Me.PayInBTN.TabIndex = CType(resources.GetObject("PayInBTN.TabIndex"), Integer)
        Me.PayInBTN.Tag = ""
        Me.PayInBTN.Text = resources.GetString("PayInBTN.Text")
        Me.PayInBTN.TextAlign = CType(resources.GetObject("PayInBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.PayInBTN.Visible = CType(resources.GetObject("PayInBTN.Visible"), Boolean)
        '
        'InsuranceInvoiceDA
        '
        Me.InsuranceInvoiceDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.InsuranceInvoiceDA.InsertCommand = Me.SqlInsertCommand1
        Me.InsuranceInvoiceDA.SelectCommand = Me.SqlSelectCommand1
        Me.InsuranceInvoiceDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istInsuranceInvoice", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("insinv_UniId", "insinv_UniId"), New System.Data.Common.DataColumnMapping("insinv_SysActive", "insinv_SysActive"), New System.Data.Common.DataColumnMapping("insinv_Name", "insinv_Name"), New System.Data.Common.DataColumnMapping("insinv_Postcode", "insinv_Postcode"), New System.Data.Common.DataColumnMapping("insinv_City", "insinv_City"), New System.Data.Common.DataColumnMapping("insinv_Address", "insinv_Address"), New System.Data.Common.DataColumnMapping("insinv_country_UniId", "insinv_country_UniId"), New System.Data.Common.DataColumnMapping("insinv_MakeOutDate", "insinv_MakeOutDate"), New System.Data.Common.DataColumnMapping("insinv_FulfilmentDateFrom", "insinv_FulfilmentDateFrom"), New System.Data.Common.DataColumnMapping("insinv_FulfilmentDateTo", "insinv_FulfilmentDateTo"), New System.Data.Common.DataColumnMapping("insinv_DeadlineDate", "insinv_DeadlineDate"), New System.Data.Common.DataColumnMapping("insinv_PaymentDate", "insinv_PaymentDate"), New System.Data.Common.DataColumnMapping("insinv_StornoDate", "insinv_StornoDate"), New System.Data.Common.DataColumnMapping("insinv_Printed", "insinv_Printed"), New System.Data.Common.DataColumnMapping("insinv_PrintCount", "insinv_PrintCount"), New System.Data.Common.DataColumnMapping("insinv_Storno", "insinv_Storno"), New System.Data.Common.DataColumnMapping("insinv_Comment", "insinv_Comment"), New System.Data.Common.DataColumnMapping("insinv_StornoNumber", "insinv_StornoNumber"), New System.Data.Common.DataColumnMapping("insinv_Number", "insinv_Number"), New System.Data.Common.DataColumnMapping("insinv_office_TechId", "insinv_office_TechId"), New System.Data.Common.DataColumnMapping("insinv_user_TechId", "insinv_user_TechId"), New System.Data.Common.DataColumnMapping("insinv_payment_UniId", "insinv_payment_UniId"), New System.Data.Common.DataColumnMapping("insinv_Price", "insinv_Price"), New System.Data.Common.DataColumnMapping("insinv_insco_TechId", "insinv_insco_TechId")})})
        Me.InsuranceInvoiceDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istInsuranceInvoiceSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_insinv_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "insinv_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istInsuranceInvoiceSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_SysActive", System.Data.SqlDbType.Bit, 1, "insinv_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Name", System.Data.SqlDbType.NVarChar, 50, "insinv_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Postcode", System.Data.SqlDbType.NVarChar, 4, "insinv_Postcode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_City", System.Data.SqlDbType.NVarChar, 50, "insinv_City"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Address", System.Data.SqlDbType.NVarChar, 100, "insinv_Address"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_country_UniId", System.Data.SqlDbType.Int, 4, "insinv_country_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_MakeOutDate", System.Data.SqlDbType.DateTime, 8, "insinv_MakeOutDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_FulfilmentDateFrom", System.Data.SqlDbType.DateTime, 8, "insinv_FulfilmentDateFrom"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_FulfilmentDateTo", System.Data.SqlDbType.DateTime, 8, "insinv_FulfilmentDateTo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_DeadlineDate", System.Data.SqlDbType.DateTime, 8, "insinv_DeadlineDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_PaymentDate", System.Data.SqlDbType.DateTime, 8, "insinv_PaymentDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_StornoDate", System.Data.SqlDbType.DateTime, 8, "insinv_StornoDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Printed", System.Data.SqlDbType.Bit, 1, "insinv_Printed"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_PrintCount", System.Data.SqlDbType.Int, 4, "insinv_PrintCount"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Storno", System.Data.SqlDbType.Bit, 1, "insinv_Storno"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Comment", System.Data.SqlDbType.NVarChar, 250, "insinv_Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_StornoNumber", System.Data.SqlDbType.NVarChar, 8, "insinv_StornoNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Number", System.Data.SqlDbType.NVarChar, 8, "insinv_Number"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_office_TechId", System.Data.SqlDbType.Int, 4, "insinv_office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_user_TechId", System.Data.SqlDbType.Int, 4, "insinv_user_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_payment_UniId", System.Data.SqlDbType.Int, 4, "insinv_payment_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Price", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "insinv_Price", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_insco_TechId", System.Data.SqlDbType.Int, 4, "insinv_insco_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Paid", System.Data.SqlDbType.Bit, 1, "insinv_Paid"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_curr_UniId", System.Data.SqlDbType.Int, 4, "insinv_curr_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Delivered", System.Data.SqlDbType.Bit, 1, "insinv_Delivered"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_DeliveredDate", System.Data.SqlDbType.DateTime, 8, "insinv_DeliveredDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_res_TechId", System.Data.SqlDbType.Int, 4, "insinv_res_TechId"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istInsuranceInvoiceSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FinanceYear", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insco_TechId", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_TechId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istInsuranceInvoiceSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_SysActive", System.Data.SqlDbType.Bit, 1, "insinv_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Name", System.Data.SqlDbType.NVarChar, 50, "insinv_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Postcode", System.Data.SqlDbType.NVarChar, 4, "insinv_Postcode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_City", System.Data.SqlDbType.NVarChar, 50, "insinv_City"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Address", System.Data.SqlDbType.NVarChar, 100, "insinv_Address"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_country_UniId", System.Data.SqlDbType.Int, 4, "insinv_country_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_MakeOutDate", System.Data.SqlDbType.DateTime, 8, "insinv_MakeOutDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_FulfilmentDateFrom", System.Data.SqlDbType.DateTime, 8, "insinv_FulfilmentDateFrom"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_FulfilmentDateTo", System.Data.SqlDbType.DateTime, 8, "insinv_FulfilmentDateTo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_DeadlineDate", System.Data.SqlDbType.DateTime, 8, "insinv_DeadlineDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_PaymentDate", System.Data.SqlDbType.DateTime, 8, "insinv_PaymentDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_StornoDate", System.Data.SqlDbType.DateTime, 8, "insinv_StornoDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Printed", System.Data.SqlDbType.Bit, 1, "insinv_Printed"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_PrintCount", System.Data.SqlDbType.Int, 4, "insinv_PrintCount"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Storno", System.Data.SqlDbType.Bit, 1, "insinv_Storno"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Comment", System.Data.SqlDbType.NVarChar, 250, "insinv_Comment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_StornoNumber", System.Data.SqlDbType.NVarChar, 8, "insinv_StornoNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Number", System.Data.SqlDbType.NVarChar, 8, "insinv_Number"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_office_TechId", System.Data.SqlDbType.Int, 4, "insinv_office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_user_TechId", System.Data.SqlDbType.Int, 4, "insinv_user_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_payment_UniId", System.Data.SqlDbType.Int, 4, "insinv_payment_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Price", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "insinv_Price", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_insco_TechId", System.Data.SqlDbType.Int, 4, "insinv_insco_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_insinv_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "insinv_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_UniId", System.Data.SqlDbType.Int, 4, "insinv_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Paid", System.Data.SqlDbType.Bit, 1, "insinv_Paid"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_curr_UniId", System.Data.SqlDbType.Int, 4, "insinv_curr_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_Delivered", System.Data.SqlDbType.Bit, 1, "insinv_Delivered"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_DeliveredDate", System.Data.SqlDbType.DateTime, 8, "insinv_DeliveredDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinv_res_TechId", System.Data.SqlDbType.Int, 4, "insinv_res_TechId"))
        '
        'InsuranceInvoiceDetailDA
        '
        Me.InsuranceInvoiceDetailDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.InsuranceInvoiceDetailDA.InsertCommand = Me.SqlInsertCommand2
        Me.InsuranceInvoiceDetailDA.SelectCommand = Me.SqlSelectCommand2
        Me.InsuranceInvoiceDetailDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istInsuranceInvoiceDetail", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("insinvdet_UniId", "insinvdet_UniId"), New System.Data.Common.DataColumnMapping("insinvdet_TechId", "insinvdet_TechId"), New System.Data.Common.DataColumnMapping("insinvdet_SysActive", "insinvdet_SysActive"), New System.Data.Common.DataColumnMapping("insinvdet_insinv_UniId", "insinvdet_insinv_UniId"), New System.Data.Common.DataColumnMapping("insinvdet_InsNumber", "insinvdet_InsNumber"), New System.Data.Common.DataColumnMapping("insinvdet_Price", "insinvdet_Price"), New System.Data.Common.DataColumnMapping("insinvdet_Amount", "insinvdet_Amount"), New System.Data.Common.DataColumnMapping("insinvdet_Name", "insinvdet_Name"), New System.Data.Common.DataColumnMapping("insinvdet_SumPrice", "insinvdet_SumPrice"), New System.Data.Common.DataColumnMapping("insinvdet_Constant", "insinvdet_Constant"), New System.Data.Common.DataColumnMapping("insinvdet_ins_UniId", "insinvdet_ins_UniId")})})
        Me.InsuranceInvoiceDetailDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "[istInsuranceInvoiceDetailSP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_insinvdet_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "insinvdet_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "[istInsuranceInvoiceDetailSP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_TechId", System.Data.SqlDbType.Int, 4, "insinvdet_TechId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_SysActive", System.Data.SqlDbType.Bit, 1, "insinvdet_SysActive"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_insinv_UniId", System.Data.SqlDbType.Int, 4, "insinvdet_insinv_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_InsNumber", System.Data.SqlDbType.NVarChar, 8, "insinvdet_InsNumber"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_Price", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "insinvdet_Price", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_Amount", System.Data.SqlDbType.Int, 4, "insinvdet_Amount"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_Name", System.Data.SqlDbType.NVarChar, 50, "insinvdet_Name"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_SumPrice", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "insinvdet_SumPrice", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_Constant", System.Data.SqlDbType.NVarChar, 10, "insinvdet_Constant"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_ins_UniId", System.Data.SqlDbType.Int, 4, "insinvdet_ins_UniId"))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istInsuranceInvoiceDetailSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_insinv_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "[istInsuranceInvoiceDetailSP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_TechId", System.Data.SqlDbType.Int, 4, "insinvdet_TechId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_SysActive", System.Data.SqlDbType.Bit, 1, "insinvdet_SysActive"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_insinv_UniId", System.Data.SqlDbType.Int, 4, "insinvdet_insinv_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_InsNumber", System.Data.SqlDbType.NVarChar, 8, "insinvdet_InsNumber"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_Price", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "insinvdet_Price", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_Amount", System.Data.SqlDbType.Int, 4, "insinvdet_Amount"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_Name", System.Data.SqlDbType.NVarChar, 50, "insinvdet_Name"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_SumPrice", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "insinvdet_SumPrice", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_Constant", System.Data.SqlDbType.NVarChar, 10, "insinvdet_Constant"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_ins_UniId", System.Data.SqlDbType.Int, 4, "insinvdet_ins_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_insinvdet_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "insinvdet_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insinvdet_UniId", System.Data.SqlDbType.Int, 4, "insinvdet_UniId"))
        '
        'ClientMenu
        '
        Me.ClientMenu.Category = resources.GetString("ClientMenu.Category")
        Me.ClientMenu.CommandLinks.Add(Me.ClientImport_MenuItem)
        Me.ClientMenu.CommandLinks.Add(Me.ClientDelete_MenuItem)
        Me.ClientMenu.Name = "ClientMenu"
        Me.ClientMenu.Text = resources.GetString("ClientMenu.Text")
        Me.ClientMenu.ToolTipText = resources.GetString("ClientMenu.ToolTipText")
        '
        'ClientImport_MenuItem
        '
        Me.ClientImport_MenuItem.Command = Me.ImportClient_Menu
        Me.ClientImport_MenuItem.Text = resources.GetString("ClientImport_MenuItem.Text")
        Me.ClientImport_MenuItem.ToolTipText = resources.GetString("ClientImport_MenuItem.ToolTipText")
        '
        'ImportClient_Menu
        '
        Me.ImportClient_Menu.Category = resources.GetString("ImportClient_Menu.Category")
        Me.ImportClient_Menu.ImageIndex = 9
        Me.ImportClient_Menu.Name = "ImportClient_Menu"
        Me.ImportClient_Menu.Text = resources.GetString("ImportClient_Menu.Text")
        Me.ImportClient_Menu.ToolTipText = resources.GetString("ImportClient_Menu.ToolTipText")
        '
        'ClientDelete_MenuItem
        '
        Me.ClientDelete_MenuItem.Command = Me.ClientDelete_Menu
        Me.ClientDelete_MenuItem.Delimiter = True
        Me.ClientDelete_MenuItem.Text = resources.GetString("ClientDelete_MenuItem.Text")
        Me.ClientDelete_MenuItem.ToolTipText = resources.GetString("ClientDelete_MenuItem.ToolTipText")
        '
        'ClientDelete_Menu
        '
        Me.ClientDelete_Menu.Category = resources.GetString("ClientDelete_Menu.Category")
        Me.ClientDelete_Menu.ImageIndex = 10
        Me.ClientDelete_Menu.Name = "ClientDelete_Menu"
        Me.ClientDelete_Menu.Text = resources.GetString("ClientDelete_Menu.Text")
        Me.ClientDelete_Menu.ToolTipText = resources.GetString("ClientDelete_Menu.ToolTipText")
        '
        'C1CommandHolder1
        '
        Me.C1CommandHolder1.Commands.Add(Me.ClientMenu)
        Me.C1CommandHolder1.Commands.Add(Me.ImportClient_Menu)
        Me.C1CommandHolder1.Commands.Add(Me.ClientDelete_Menu)
        Me.C1CommandHolder1.ImageList = Me.ImageList
        Me.C1CommandHolder1.Owner = Me
        Me.C1CommandHolder1.SmoothImages = False
        Me.C1CommandHolder1.UIStrings.Content = CType(resources.GetObject("C1CommandHolder1.UIStrings.Content"), String())
        '
        'daldelorInsuranceInvoice
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TabControl1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "daldelorInsuranceInvoice"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.TableStartPosition = CaltaVik.Enums.StartPositions.NewRecord
        Me.Text = resources.GetString("$this.Text")
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.RemainderTB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayedTB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insinv_Price, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insinv_MakeOutDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insinv_StornoDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insinv_FulfillmentDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insinv_FulfillmentDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insinv_PaymentDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insinv_DeadlineDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsuranceInvoiceDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailTabPage.ResumeLayout(False)
        CType(Me.insinvdet_SumPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insinvdet_Price, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insinvdet_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
