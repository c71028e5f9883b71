Partial Public Class daldelorCenter
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "
<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'LogoContextMenu
        '
        Me.LogoContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.LogoUploadMenu, Me.LogoDeleteMenu})
        Me.LogoContextMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'LogoUploadMenu
        '
        Me.LogoUploadMenu.Index = 0
        Me.LogoUploadMenu.Text = "Logo feltöltése"
        '
        'LogoDeleteMenu
        '
        Me.LogoDeleteMenu.Index = 1
        Me.LogoDeleteMenu.Text = "Logo törlése"
        '
        'c_center_Name
        '
        Me.c_center_Name.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_Name"))
        Me.ErrorProvider.SetError(Me.c_center_Name, "jjj")
        Me.c_center_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Name.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconPadding(Me.c_center_Name, -405)
        Me.c_center_Name.Location = New System.Drawing.Point(104, 24)
        Me.c_center_Name.MaxLength = 200
        Me.c_center_Name.Name = "c_center_Name"
        Me.c_center_Name.Size = New System.Drawing.Size(384, 20)
        Me.c_center_Name.TabIndex = 1
        Me.c_center_Name.Tag = "INPUT"
        Me.c_center_Name.Text = "c_center_Name"
        '
        'c_center_Shortname
        '
        Me.c_center_Shortname.BackColor = System.Drawing.Color.LightYellow
        Me.c_center_Shortname.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "center_ShortName"))
        Me.c_center_Shortname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_center_Shortname.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_center_Shortname.Location = New System.Drawing.Point(104, 48)
        Me.c_center_Shortname.MaxLength = 50
        Me.c_center_Shortname.Name = "c_center_Shortname"
        Me.c_center_Shortname.Size = New System.Drawing.Size(168, 20)
        Me.c_center_Shortname.TabIndex = 2
        Me.c_center_Shortname.Tag = "INPUT"
        Me.c_center_Shortname.Text = "c_center_Shortname"
        '
        'Label20
        '
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(16, 51)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 16)
        Me.Label20.TabIndex = 264
        Me.Label20.Text = "Rövidnév:"
        '
        'Label9
        '
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(16, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 16)
        Me.Label9.TabIndex = 263
        Me.Label9.Text = "Központnév:"
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 16)
        Me.Label5.TabIndex = 284
        Me.Label5.Text = "Utazási iroda:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.center_trag_UniId)
        Me.GroupBox1.Controls.Add(Me.d_center_Date)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(488, 96)
        Me.GroupBox1.TabIndex = 285
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "CONTAINER"
        '
        'center_trag_UniId
        '
        Me.center_trag_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.center_trag_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "center_trag_UniId"))
        Me.center_trag_UniId.DataSource = Me.CenterDS1.istTravelAgency
        Me.center_trag_UniId.DisplayMember = "trag_Name"
        Me.center_trag_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.center_trag_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.center_trag_UniId.ItemHeight = 13
        Me.center_trag_UniId.Location = New System.Drawing.Point(96, 64)
        Me.center_trag_UniId.Name = "center_trag_UniId"
        Me.center_trag_UniId.Size = New System.Drawing.Size(384, 21)
        Me.center_trag_UniId.TabIndex = 251
        Me.center_trag_UniId.Tag = "INPUT"
        Me.center_trag_UniId.ValueMember = "trag_UniId"
        '
        'd_center_Date
        '
        Me.d_center_Date.BackColor = System.Drawing.Color.LightYellow
        Me.d_center_Date.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.d_center_Date.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "center_Date"))
        Me.d_center_Date.Enabled = False
        Me.d_center_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.d_center_Date.ForeColor = System.Drawing.SystemColors.ControlText
        Me.d_center_Date.FormatType = C1.Win.C1Input.FormatTypeEnum.ExtendedDate
        Me.d_center_Date.Location = New System.Drawing.Point(336, 40)
        Me.d_center_Date.Name = "d_center_Date"
        Me.d_center_Date.Size = New System.Drawing.Size(144, 20)
        Me.d_center_Date.TabIndex = 250
        Me.d_center_Date.Tag = Nothing
        Me.d_center_Date.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        '
        'Label10
        '
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(272, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 16)
        Me.Label10.TabIndex = 285
        Me.Label10.Text = "Módosítva:"
        '
        'BankAccountSDA
        '
        Me.BankAccountSDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.BankAccountSDA.InsertCommand = Me.SqlInsertCommand2
        Me.BankAccountSDA.SelectCommand = Me.SqlSelectCommand2
        Me.BankAccountSDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istBankAccount", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("bankacc_UniId", "bankacc_UniId"), New System.Data.Common.DataColumnMapping("bankacc_TechId", "bankacc_TechId"), New System.Data.Common.DataColumnMapping("bankacc_SysActive", "bankacc_SysActive"), New System.Data.Common.DataColumnMapping("bankacc_AccountNumber", "bankacc_AccountNumber"), New System.Data.Common.DataColumnMapping("bankacc_BankName", "bankacc_BankName"), New System.Data.Common.DataColumnMapping("bankacc_curr_UniId", "bankacc_curr_UniId"), New System.Data.Common.DataColumnMapping("bankacc_DateFrom", "bankacc_DateFrom"), New System.Data.Common.DataColumnMapping("bankacc_DateTo", "bankacc_DateTo"), New System.Data.Common.DataColumnMapping("bankacc_user_TechId", "bankacc_user_TechId"), New System.Data.Common.DataColumnMapping("bankacc_office_TechId", "bankacc_office_TechId"), New System.Data.Common.DataColumnMapping("bankacc_center_TechId", "bankacc_center_TechId"), New System.Data.Common.DataColumnMapping("bankacc_SWIFT", "bankacc_SWIFT")})})
        Me.BankAccountSDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "[istBankAccountSP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_bankacc_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bankacc_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "[istBankAccountSP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_TechId", System.Data.SqlDbType.Int, 4, "bankacc_TechId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_SysActive", System.Data.SqlDbType.Bit, 1, "bankacc_SysActive"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_AccountNumber", System.Data.SqlDbType.NVarChar, 50, "bankacc_AccountNumber"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_EUAccountNumber", System.Data.SqlDbType.NVarChar, 50, "bankacc_EUAccountNumber"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_BankName", System.Data.SqlDbType.NVarChar, 50, "bankacc_BankName"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_curr_UniId", System.Data.SqlDbType.Int, 4, "bankacc_curr_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_DateFrom", System.Data.SqlDbType.DateTime, 8, "bankacc_DateFrom"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_DateTo", System.Data.SqlDbType.DateTime, 8, "bankacc_DateTo"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_user_TechId", System.Data.SqlDbType.Int, 4, "bankacc_user_TechId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_office_TechId", System.Data.SqlDbType.Int, 4, "bankacc_office_TechId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_center_TechId", System.Data.SqlDbType.Int, 4, "bankacc_center_TechId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_SWIFT", System.Data.SqlDbType.NVarChar, 20, "bankacc_SWIFT"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_Default", System.Data.SqlDbType.Bit, 1, "bankacc_Default"))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istBankAccountSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_center_TechId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "[istBankAccountSP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_TechId", System.Data.SqlDbType.Int, 4, "bankacc_TechId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_SysActive", System.Data.SqlDbType.Bit, 1, "bankacc_SysActive"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_AccountNumber", System.Data.SqlDbType.NVarChar, 50, "bankacc_AccountNumber"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_EUAccountNumber", System.Data.SqlDbType.NVarChar, 50, "bankacc_EUAccountNumber"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_BankName", System.Data.SqlDbType.NVarChar, 50, "bankacc_BankName"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_curr_UniId", System.Data.SqlDbType.Int, 4, "bankacc_curr_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_DateFrom", System.Data.SqlDbType.DateTime, 8, "bankacc_DateFrom"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_DateTo", System.Data.SqlDbType.DateTime, 8, "bankacc_DateTo"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_user_TechId", System.Data.SqlDbType.Int, 4, "bankacc_user_TechId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_office_TechId", System.Data.SqlDbType.Int, 4, "bankacc_office_TechId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_center_TechId", System.Data.SqlDbType.Int, 4, "bankacc_center_TechId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_SWIFT", System.Data.SqlDbType.NVarChar, 20, "bankacc_SWIFT"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_bankacc_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bankacc_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_UniId", System.Data.SqlDbType.Int, 4, "bankacc_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@bankacc_Default", System.Data.SqlDbType.Bit, 1, "bankacc_Default"))
        '
        'LogoFileDialog
        '
        Me.LogoFileDialog.Filter = "Képek (*.jpg,*.jpeg,*.png,*.tif,*.tiff,*.bmp)|*.jpg;*.jpeg;*.png;*.tif;*.tiff;*.b" & _
        "mp|Minden fájl|*.*"
        Me.LogoFileDialog.RestoreDirectory = True
        '
        '_CommandHolder
        '
        Me._CommandHolder.Commands.Add(Me.LogoMenu)
        Me._CommandHolder.Commands.Add(Me.Insert_Command)
        Me._CommandHolder.Commands.Add(Me.Delete_Command)
        Me._CommandHolder.ImageList = Me.ImageList
        Me._CommandHolder.Owner = Me
        Me._CommandHolder.SmoothImages = False
        '
        'LogoMenu
        '
        Me.LogoMenu.CommandLinks.Add(Me.Delete_MenuItem)
        Me.LogoMenu.CommandLinks.Add(Me.Insert_MenuItem)
        Me.LogoMenu.Name = "LogoMenu"
        '
        'Delete_MenuItem
        '
        Me.Delete_MenuItem.Command = Me.Delete_Command
        Me.Delete_MenuItem.Text = "Logo törlése"
        '
        'Delete_Command
        '
        Me.Delete_Command.ImageIndex = 7
        Me.Delete_Command.Name = "Delete_Command"
        Me.Delete_Command.Text = "Törlés"
        '
        'Insert_MenuItem
        '
        Me.Insert_MenuItem.Command = Me.Insert_Command
        Me.Insert_MenuItem.Text = "Logo feltöltése"
        '
        'Insert_Command
        '
        Me.Insert_Command.ImageIndex = 6
        Me.Insert_Command.Name = "Insert_Command"
        Me.Insert_Command.Text = "Beszúrás"
        '
        'CenterSDA
        '
        Me.CenterSDA.SelectCommand = Me.SqlSelectCommand1
        Me.CenterSDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istCenter", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("center_UniId", "center_UniId"), New System.Data.Common.DataColumnMapping("center_TechId", "center_TechId"), New System.Data.Common.DataColumnMapping("center_SysActive", "center_SysActive"), New System.Data.Common.DataColumnMapping("center_MiteNia_UniId", "center_MiteNia_UniId"), New System.Data.Common.DataColumnMapping("center_Name", "center_Name"), New System.Data.Common.DataColumnMapping("center_ShortName", "center_ShortName"), New System.Data.Common.DataColumnMapping("center_PostCode", "center_PostCode"), New System.Data.Common.DataColumnMapping("center_City", "center_City"), New System.Data.Common.DataColumnMapping("center_Address", "center_Address"), New System.Data.Common.DataColumnMapping("center_Country", "center_Country"), New System.Data.Common.DataColumnMapping("center_BillPostCode", "center_BillPostCode"), New System.Data.Common.DataColumnMapping("center_BillCity", "center_BillCity"), New System.Data.Common.DataColumnMapping("center_BillAddress", "center_BillAddress"), New System.Data.Common.DataColumnMapping("center_Telephone", "center_Telephone"), New System.Data.Common.DataColumnMapping("center_Fax", "center_Fax"), New System.Data.Common.DataColumnMapping("center_Email", "center_Email"), New System.Data.Common.DataColumnMapping("center_Web", "center_Web"), New System.Data.Common.DataColumnMapping("center_TaxNumber", "center_TaxNumber"), New System.Data.Common.DataColumnMapping("center_EUTaxNumber", "center_EUTaxNumber"), New System.Data.Common.DataColumnMapping("center_Licence", "center_Licence"), New System.Data.Common.DataColumnMapping("center_Date", "center_Date"), New System.Data.Common.DataColumnMapping("center_InvoiceCopy", "center_InvoiceCopy"), New System.Data.Common.DataColumnMapping("center_InvoiceDeadLine", "center_InvoiceDeadLine"), New System.Data.Common.DataColumnMapping("center_GeneralProfit", "center_GeneralProfit"), New System.Data.Common.DataColumnMapping("center_ModifyFee", "center_ModifyFee"), New System.Data.Common.DataColumnMapping("center_CancelFee", "center_CancelFee"), New System.Data.Common.DataColumnMapping("center_StornoFee", "center_StornoFee"), New System.Data.Common.DataColumnMapping("center_StornoNone", "center_StornoNone"), New System.Data.Common.DataColumnMapping("center_StornoInc", "center_StornoInc"), New System.Data.Common.DataColumnMapping("center_StornoAdd", "center_StornoAdd"), New System.Data.Common.DataColumnMapping("center_StornoDateFrom", "center_StornoDateFrom"), New System.Data.Common.DataColumnMapping("center_CurrencyEnabled", "center_CurrencyEnabled"), New System.Data.Common.DataColumnMapping("center_ReceiptRequired", "center_ReceiptRequired"), New System.Data.Common.DataColumnMapping("center_DetailedInvoice", "center_DetailedInvoice"), New System.Data.Common.DataColumnMapping("center_ShowPaymentInvoice", "center_ShowPaymentInvoice"), New System.Data.Common.DataColumnMapping("center_ShowMite", "center_ShowMite"), New System.Data.Common.DataColumnMapping("center_StornoFullFillToday", "center_StornoFullFillToday"), New System.Data.Common.DataColumnMapping("center_defaultcurrency_UniId", "center_defaultcurrency_UniId"), New System.Data.Common.DataColumnMapping("center_bookkeeper_UniId", "center_bookkeeper_UniId"), New System.Data.Common.DataColumnMapping("center_QUALARAFilePath", "center_QUALARAFilePath"), New System.Data.Common.DataColumnMapping("center_NUraIP", "center_NUraIP"), New System.Data.Common.DataColumnMapping("center_NALogin", "center_NALogin"), New System.Data.Common.DataColumnMapping("center_NAPassword", "center_NAPassword"), New System.Data.Common.DataColumnMapping("center_MiteNiaSQLLogin", "center_MiteNiaSQLLogin"), New System.Data.Common.DataColumnMapping("center_MiteNiaSQLPassword", "center_MiteNiaSQLPassword"), New System.Data.Common.DataColumnMapping("center_FinancialClose", "center_FinancialClose"), New System.Data.Common.DataColumnMapping("center_CompanyLogo", "center_CompanyLogo"), New System.Data.Common.DataColumnMapping("center_Lock", "center_Lock"), New System.Data.Common.DataColumnMapping("center_VersionMajor", "center_VersionMajor"), New System.Data.Common.DataColumnMapping("center_VersionMinor", "center_VersionMinor"), New System.Data.Common.DataColumnMapping("center_VersionBuild", "center_VersionBuild"), New System.Data.Common.DataColumnMapping("center_PdfFilesPath", "center_PdfFilesPath"), New System.Data.Common.DataColumnMapping("center_BookKeepingMarkDelivered", "center_BookKeepingMarkDelivered"), New System.Data.Common.DataColumnMapping("center_UsePartnerBookingCode", "center_UsePartnerBookingCode"), New System.Data.Common.DataColumnMapping("center_InvoiceAdvance", "center_InvoiceAdvance"), New System.Data.Common.DataColumnMapping("center_InvoicePaymentrequest", "center_InvoicePaymentrequest"), New System.Data.Common.DataColumnMapping("center_InvoiceOppress", "center_InvoiceOppress"), New System.Data.Common.DataColumnMapping("center_InvoiceNumberYearly", "center_InvoiceNumberYearly"), New System.Data.Common.DataColumnMapping("center_CashReceiptNumberYearly", "center_CashReceiptNumberYearly"), New System.Data.Common.DataColumnMapping("center_FinancialCloseDate", "center_FinancialCloseDate"), New System.Data.Common.DataColumnMapping("center_InvoiceMargin", "center_InvoiceMargin"), New System.Data.Common.DataColumnMapping("center_ClientCodeIsNumber", "center_ClientCodeIsNumber"), New System.Data.Common.DataColumnMapping("center_DefaultSupplierCurrency_UniId", "center_DefaultSupplierCurrency_UniId"), New System.Data.Common.DataColumnMapping("center_ReservationDeadline", "center_ReservationDeadline"), New System.Data.Common.DataColumnMapping("center_ReservationConditional", "center_ReservationConditional"), New System.Data.Common.DataColumnMapping("center_ReservationMaxLength", "center_ReservationMaxLength"), New System.Data.Common.DataColumnMapping("center_InvoiceCheckFulFilment", "center_InvoiceCheckFulFilment"), New System.Data.Common.DataColumnMapping("center_GenerateInvoice", "center_GenerateInvoice"), New System.Data.Common.DataColumnMapping("center_GenerateDays", "center_GenerateDays"), New System.Data.Common.DataColumnMapping("center_Ticket", "center_Ticket"), New System.Data.Common.DataColumnMapping("center_Voucher", "center_Voucher"), New System.Data.Common.DataColumnMapping("center_InvoiceWithoutInsurance", "center_InvoiceWithoutInsurance"), New System.Data.Common.DataColumnMapping("center_DetailedAdvanceInvoice", "center_DetailedAdvanceInvoice"), New System.Data.Common.DataColumnMapping("center_DetailedPaymentrequest", "center_DetailedPaymentrequest"), New System.Data.Common.DataColumnMapping("center_InvoiceRequired", "center_InvoiceRequired"), New System.Data.Common.DataColumnMapping("center_UniqueOrder", "center_UniqueOrder"), New System.Data.Common.DataColumnMapping("center_UniqueOrderForm", "center_UniqueOrderForm"), New System.Data.Common.DataColumnMapping("center_UniqueVoucher", "center_UniqueVoucher"), New System.Data.Common.DataColumnMapping("center_UniqueConfirmation", "center_UniqueConfirmation"), New System.Data.Common.DataColumnMapping("center_UniqueRequest", "center_UniqueRequest")})})
        Me.CenterSDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istCenterSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istCenterSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_TechId", System.Data.SqlDbType.Int, 4, "center_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_SysActive", System.Data.SqlDbType.Bit, 1, "center_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_MiteNia_UniId", System.Data.SqlDbType.Int, 4, "center_MiteNia_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_trag_UniId", System.Data.SqlDbType.Int, 4, "center_trag_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Name", System.Data.SqlDbType.NVarChar, 200, "center_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ShortName", System.Data.SqlDbType.NVarChar, 50, "center_ShortName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_PostCode", System.Data.SqlDbType.NVarChar, 5, "center_PostCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_City", System.Data.SqlDbType.NVarChar, 50, "center_City"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Address", System.Data.SqlDbType.NVarChar, 200, "center_Address"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Country", System.Data.SqlDbType.NVarChar, 50, "center_Country"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_BillPostCode", System.Data.SqlDbType.NVarChar, 5, "center_BillPostCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_BillCity", System.Data.SqlDbType.NVarChar, 50, "center_BillCity"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_BillAddress", System.Data.SqlDbType.NVarChar, 200, "center_BillAddress"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Telephone", System.Data.SqlDbType.NVarChar, 30, "center_Telephone"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Fax", System.Data.SqlDbType.NVarChar, 30, "center_Fax"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Email", System.Data.SqlDbType.NVarChar, 100, "center_Email"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Web", System.Data.SqlDbType.NVarChar, 50, "center_Web"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_TaxNumber", System.Data.SqlDbType.NVarChar, 20, "center_TaxNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_EUTaxNumber", System.Data.SqlDbType.NVarChar, 20, "center_EUTaxNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Licence", System.Data.SqlDbType.NVarChar, 20, "center_Licence"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Date", System.Data.SqlDbType.DateTime, 8, "center_Date"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoiceCopy", System.Data.SqlDbType.Int, 4, "center_InvoiceCopy"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoiceDeadLine", System.Data.SqlDbType.Int, 4, "center_InvoiceDeadLine"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_GeneralProfit", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "center_GeneralProfit", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ModifyFee", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "center_ModifyFee", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_CancelFee", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "center_CancelFee", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_StornoFee", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "center_StornoFee", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_StornoNone", System.Data.SqlDbType.Bit, 1, "center_StornoNone"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_StornoInc", System.Data.SqlDbType.Bit, 1, "center_StornoInc"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_StornoAdd", System.Data.SqlDbType.Bit, 1, "center_StornoAdd"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_StornoDateFrom", System.Data.SqlDbType.DateTime, 8, "center_StornoDateFrom"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_CurrencyEnabled", System.Data.SqlDbType.Bit, 1, "center_CurrencyEnabled"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ReceiptRequired", System.Data.SqlDbType.Bit, 1, "center_ReceiptRequired"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_DetailedInvoice", System.Data.SqlDbType.Bit, 1, "center_DetailedInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ShowPaymentInvoice", System.Data.SqlDbType.Bit, 1, "center_ShowPaymentInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ShowMite", System.Data.SqlDbType.Bit, 1, "center_ShowMite"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_defaultcurrency_UniId", System.Data.SqlDbType.Int, 4, "center_defaultcurrency_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_bookkeeper_UniId", System.Data.SqlDbType.Int, 4, "center_bookkeeper_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_QUALARAFilePath", System.Data.SqlDbType.NVarChar, 200, "center_QUALARAFilePath"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_NUraIP", System.Data.SqlDbType.NVarChar, 200, "center_NUraIP"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_NALogin", System.Data.SqlDbType.VarBinary, 50, "center_NALogin"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_NAPassword", System.Data.SqlDbType.VarBinary, 50, "center_NAPassword"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FinancialClose", System.Data.SqlDbType.Bit, 1, "center_FinancialClose"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_CompanyLogo", System.Data.SqlDbType.VarBinary, 2147483647, "center_CompanyLogo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Lock", System.Data.SqlDbType.Bit, 1, "center_Lock"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_VersionMajor", System.Data.SqlDbType.TinyInt, 1, "center_VersionMajor"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_VersionMinor", System.Data.SqlDbType.TinyInt, 1, "center_VersionMinor"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_VersionBuild", System.Data.SqlDbType.TinyInt, 1, "center_VersionBuild"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_PdfFilesPath", System.Data.SqlDbType.NVarChar, 200, "center_PdfFilesPath"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_BookKeepingMarkDelivered", System.Data.SqlDbType.Bit, 1, "center_BookKeepingMarkDelivered"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_UsePartnerBookingCode", System.Data.SqlDbType.Bit, 1, "center_UsePartnerBookingCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoiceAdvance", System.Data.SqlDbType.Bit, 1, "center_InvoiceAdvance"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoicePaymentrequest", System.Data.SqlDbType.Bit, 1, "center_InvoicePaymentrequest"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoiceOppress", System.Data.SqlDbType.Bit, 1, "center_InvoiceOppress"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoiceNumberYearly", System.Data.SqlDbType.Bit, 1, "center_InvoiceNumberYearly"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_CashReceiptNumberYearly", System.Data.SqlDbType.Bit, 1, "center_CashReceiptNumberYearly"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FinancialCloseDate", System.Data.SqlDbType.DateTime, 8, "center_FinancialCloseDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoiceMargin", System.Data.SqlDbType.Bit, 1, "center_InvoiceMargin"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ClientCodeIsNumber", System.Data.SqlDbType.Bit, 1, "center_ClientCodeIsNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_center_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "center_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_UniId", System.Data.SqlDbType.Int, 4, "center_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoiceCheckFulFilment", System.Data.SqlDbType.Bit, 1, "center_InvoiceCheckFulFilment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_GenerateInvoice", System.Data.SqlDbType.Bit, 1, "center_GenerateInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_GenerateDays", System.Data.SqlDbType.TinyInt, 1, "center_GenerateDays"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Ticket", System.Data.SqlDbType.Bit, 1, "center_Ticket"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Voucher", System.Data.SqlDbType.Bit, 1, "center_Voucher"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoiceWithoutInsurance", System.Data.SqlDbType.Bit, 1, "center_InvoiceWithoutInsurance"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_DetailedAdvanceInvoice", System.Data.SqlDbType.Bit, 1, "center_DetailedAdvanceInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoiceRequired", System.Data.SqlDbType.Bit, 1, "center_InvoiceRequired"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_UniqueOrder", System.Data.SqlDbType.Bit, 1, "center_UniqueOrder"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_UniqueOrderForm", System.Data.SqlDbType.Bit, 1, "center_UniqueOrderForm"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_UniqueVoucher", System.Data.SqlDbType.Bit, 1, "center_UniqueVoucher"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_UniqueConfirmation", System.Data.SqlDbType.Bit, 1, "center_UniqueConfirmation"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_UniqueRequest", System.Data.SqlDbType.Bit, 1, "center_UniqueRequest"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_DefaultSupplierCurrency_UniId", System.Data.SqlDbType.Int, 4, "center_DefaultSupplierCurrency_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ReservationDeadline", System.Data.SqlDbType.Int, 4, "center_ReservationDeadline"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ReservationConditional", System.Data.SqlDbType.Int, 4, "center_ReservationConditional"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ReservationMaxLength", System.Data.SqlDbType.Int, 4, "center_ReservationMaxLength"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_CashReceiptandInvoice", System.Data.SqlDbType.Bit, 1, "center_CashReceiptandInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoiceandCashReceipt", System.Data.SqlDbType.Bit, 1, "center_InvoiceandCashReceipt"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ManualCashRegister", System.Data.SqlDbType.Bit, 1, "center_ManualCashRegister"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_CheckonInvoice", System.Data.SqlDbType.Bit, 1, "center_CheckonInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_PackageWithGeneralProfit", System.Data.SqlDbType.Bit, 1, "center_PackageWithGeneralProfit"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_NonPackageWithGeneralProfit", System.Data.SqlDbType.Bit, 1, "center_NonPackageWithGeneralProfit"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_PackageDiscount", System.Data.SqlDbType.TinyInt, 1, "center_PackageDiscount"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_PaySupplierAfterConfirmed", System.Data.SqlDbType.Bit, 1, "center_PaySupplierAfterConfirmed"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_CurrencyRateImport", System.Data.SqlDbType.Bit, 1, "center_CurrencyRateImport"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ReservationStornoInvoiceAdvance", System.Data.SqlDbType.Bit, 1, "center_ReservationStornoInvoiceAdvance"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ReservationStornoInvoice", System.Data.SqlDbType.Bit, 1, "center_ReservationStornoInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_GenerateAdvanceInvoice", System.Data.SqlDbType.Bit, 1, "center_GenerateAdvanceInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ModulesCode", System.Data.SqlDbType.Int, 4, "center_ModulesCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_EventLogMonth", System.Data.SqlDbType.TinyInt, 1, "center_EventLogMonth"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_tokeninvtype_UniId", System.Data.SqlDbType.TinyInt, 1, "center_tokeninvtype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_StornoAddReq", System.Data.SqlDbType.Bit, 1, "center_StornoAddReq"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_DutyNumber", System.Data.SqlDbType.NVarChar, 50, "center_DutyNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_Collateral", System.Data.SqlDbType.NVarChar, 50, "center_Collateral"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ProxyHost", System.Data.SqlDbType.NVarChar, 50, "center_ProxyHost"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ProxyPort", System.Data.SqlDbType.Int, 4, "center_ProxyPort"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ProxyLogin", System.Data.SqlDbType.NVarChar, 50, "center_ProxyLogin"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ProxyPassword", System.Data.SqlDbType.NVarChar, 50, "center_ProxyPassword"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FlightTicketImport", System.Data.SqlDbType.Bit, 1, "center_FlightTicketImport"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_UpdateDir", System.Data.SqlDbType.NVarChar, 200, "center_UpdateDir"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_TokenCode", System.Data.SqlDbType.Bit, 1, "center_TokenCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_IndividualCatalogCode", System.Data.SqlDbType.NVarChar, 10, "center_IndividualCatalogCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ReservationRetro", System.Data.SqlDbType.Bit, 1, "center_ReservationRetro"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InvoiceClientTransfer", System.Data.SqlDbType.Bit, 1, "center_InvoiceClientTransfer"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_StornoInvoiceOnResMod", System.Data.SqlDbType.Bit, 1, "center_StornoInvoiceOnResMod"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_PaymentDeadlineText", System.Data.SqlDbType.NVarChar, 500, "center_PaymentDeadlineText"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_InsuranceInvoiceCopy", System.Data.SqlDbType.Int, 4, "center_InsuranceInvoiceCopy"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_MediaOnReports", System.Data.SqlDbType.Bit, 1, "center_MediaOnReports"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FlightTicketInvoicing", System.Data.SqlDbType.Bit, 1, "center_FlightTicketInvoicing"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_StornoDays", System.Data.SqlDbType.TinyInt, 1, "center_StornoDays"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_PaqReqUseContractPrice", System.Data.SqlDbType.Bit, 1, "center_PaqReqUseContractPrice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_StornoMustPrint", System.Data.SqlDbType.Bit, 1, "center_StornoMustPrint"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_TopMargin", System.Data.SqlDbType.Int, 0, "center_TopMargin"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_BottomMargin", System.Data.SqlDbType.Int, 0, "center_BottomMargin"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_LeftMargin", System.Data.SqlDbType.Int, 0, "center_LeftMargin"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_RightMargin", System.Data.SqlDbType.Int, 0, "center_RightMargin"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_VoucherDouble", System.Data.SqlDbType.Bit, 0, "center_VoucherDouble"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_TransDayDiff", System.Data.SqlDbType.Int, 4, "center_TransDayDiff"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FTinvoiceNumber", System.Data.SqlDbType.Bit, 1, "center_FTinvoiceNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FTinvoicePassanger", System.Data.SqlDbType.Bit, 1, "center_FTinvoicePassanger"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FTinvoiceRealizeService", System.Data.SqlDbType.Bit, 1, "center_FTinvoiceRealizeService"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FTinvoicePretence", System.Data.SqlDbType.Bit, 1, "center_FTinvoicePretence"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FTinvoiceAsk", System.Data.SqlDbType.Bit, 1, "center_FTinvoiceAsk"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FTRegFeeToPrice", System.Data.SqlDbType.Bit, 1, "center_FTRegFeeToPrice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FTRegFeeToTAX", System.Data.SqlDbType.Bit, 1, "center_FTRegFeeToTAX"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_FTRegFeeSeparate", System.Data.SqlDbType.Bit, 1, "center_FTRegFeeSeparate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ftpricerealserv_TechId", System.Data.SqlDbType.Int, 4, "center_ftpricerealserv_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_fttaxrealserv_TechId", System.Data.SqlDbType.Int, 4, "center_fttaxrealserv_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@center_ftregfeerealserv_TechId", System.Data.SqlDbType.Int, 4, "center_ftregfeerealserv_TechId"))
    End Sub
#End Region
End Class
