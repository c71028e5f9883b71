Partial Class daldelorCashFlow
	Inherits CaltaVik.DataForm

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso Not (components Is Nothing) Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents CashFlowDA As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents deTo As C1.Win.C1Input.C1DateEdit
	Friend WithEvents btRefresh As System.Windows.Forms.Button
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents CashFlowDS As Finance.CashFlowDS
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents tbCustomer As C1.Win.C1Input.C1TextBox
	Friend WithEvents tbCustomerExternal As C1.Win.C1Input.C1TextBox
	Friend WithEvents tbAdvance As C1.Win.C1Input.C1TextBox
	Friend WithEvents tbPayPrompt As C1.Win.C1Input.C1TextBox
	Friend WithEvents tbCashReceipt As C1.Win.C1Input.C1TextBox
	Friend WithEvents tbCashReceiptBan As C1.Win.C1Input.C1TextBox
	Friend WithEvents tbSupplier As C1.Win.C1Input.C1TextBox
	Friend WithEvents tbSupplierExternal As C1.Win.C1Input.C1TextBox
	Friend WithEvents tbSettlement As C1.Win.C1Input.C1TextBox
	Friend WithEvents tbSummary As C1.Win.C1Input.C1TextBox
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents sb As System.Windows.Forms.StatusBar
	Friend WithEvents sbp As System.Windows.Forms.StatusBarPanel
	Friend WithEvents cbCustomer As System.Windows.Forms.CheckBox
	Friend WithEvents cbCustomerExternal As System.Windows.Forms.CheckBox
	Friend WithEvents cbAdvance As System.Windows.Forms.CheckBox
	Friend WithEvents cbPayPrompt As System.Windows.Forms.CheckBox
	Friend WithEvents cbCashReceipt As System.Windows.Forms.CheckBox
	Friend WithEvents cbCashReceiptBank As System.Windows.Forms.CheckBox
	Friend WithEvents cbSupplier As System.Windows.Forms.CheckBox
	Friend WithEvents cbSupplierExternal As System.Windows.Forms.CheckBox
	Friend WithEvents cbSettlement As System.Windows.Forms.CheckBox
	Friend WithEvents CashFlowSettingsView As System.Data.DataView
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer. 
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorCashFlow))
		Me.CashFlowDA = New System.Data.SqlClient.SqlDataAdapter()
		Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.deTo = New C1.Win.C1Input.C1DateEdit()
		Me.btRefresh = New System.Windows.Forms.Button()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.CashFlowDS = New Finance.CashFlowDS()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.GroupBox2 = New System.Windows.Forms.GroupBox()
		Me.tbCustomer = New C1.Win.C1Input.C1TextBox()
		Me.tbCustomerExternal = New C1.Win.C1Input.C1TextBox()
		Me.tbAdvance = New C1.Win.C1Input.C1TextBox()
		Me.tbPayPrompt = New C1.Win.C1Input.C1TextBox()
		Me.tbCashReceipt = New C1.Win.C1Input.C1TextBox()
		Me.tbCashReceiptBan = New C1.Win.C1Input.C1TextBox()
		Me.tbSupplier = New C1.Win.C1Input.C1TextBox()
		Me.tbSupplierExternal = New C1.Win.C1Input.C1TextBox()
		Me.tbSettlement = New C1.Win.C1Input.C1TextBox()
		Me.tbSummary = New C1.Win.C1Input.C1TextBox()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.Label19 = New System.Windows.Forms.Label()
		Me.Label20 = New System.Windows.Forms.Label()
		Me.Label21 = New System.Windows.Forms.Label()
		Me.Label22 = New System.Windows.Forms.Label()
		Me.sb = New System.Windows.Forms.StatusBar()
		Me.sbp = New System.Windows.Forms.StatusBarPanel()
		Me.cbCustomer = New System.Windows.Forms.CheckBox()
		Me.CashFlowSettingsView = New System.Data.DataView()
		Me.cbCustomerExternal = New System.Windows.Forms.CheckBox()
		Me.cbAdvance = New System.Windows.Forms.CheckBox()
		Me.cbPayPrompt = New System.Windows.Forms.CheckBox()
		Me.cbCashReceipt = New System.Windows.Forms.CheckBox()
		Me.cbCashReceiptBank = New System.Windows.Forms.CheckBox()
		Me.cbSupplier = New System.Windows.Forms.CheckBox()
		Me.cbSupplierExternal = New System.Windows.Forms.CheckBox()
		Me.cbSettlement = New System.Windows.Forms.CheckBox()
		CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.deTo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CashFlowDS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tbCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tbCustomerExternal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tbAdvance, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tbPayPrompt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tbCashReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tbCashReceiptBan, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tbSupplier, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tbSupplierExternal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tbSettlement, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tbSummary, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sbp, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CashFlowSettingsView, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ParentView
		'
		Me.ParentView.Table = Me.CashFlowDS.CashFlow
		'
		'ImageList
		'
		Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
		'
		'CashFlowDA
		'
		Me.CashFlowDA.SelectCommand = Me.SqlSelectCommand1
		Me.CashFlowDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "CashFlow", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("BelfoldiVevoiSzamla", "BelfoldiVevoiSzamla"), New System.Data.Common.DataColumnMapping("KulfoldiVevoiSzamla", "KulfoldiVevoiSzamla"), New System.Data.Common.DataColumnMapping("Elolegszamla", "Elolegszamla"), New System.Data.Common.DataColumnMapping("FizetesBekero", "FizetesBekero"), New System.Data.Common.DataColumnMapping("BelfoldiSzallitoiSzamla", "BelfoldiSzallitoiSzamla"), New System.Data.Common.DataColumnMapping("KulfoldiSzallitoiSzamla", "KulfoldiSzallitoiSzamla"), New System.Data.Common.DataColumnMapping("PenzugyiElszamolas", "PenzugyiElszamolas"), New System.Data.Common.DataColumnMapping("Penztar", "Penztar"), New System.Data.Common.DataColumnMapping("Bank", "Bank")})})
		Me.SqlSelectCommand1.CommandText = "[CashFlow]"
		Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
		Me.SqlSelectCommand1.Connection = Me.Connection
		Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
		Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dateTo", System.Data.SqlDbType.DateTime, 4))
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(0, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(48, 16)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "Időszak:"
		'
		'deTo
		'
		Me.deTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.deTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.deTo.FormatType = C1.Win.C1Input.FormatTypeEnum.DateTimeMedium
		Me.deTo.Location = New System.Drawing.Point(48, 8)
		Me.deTo.Name = "deTo"
		Me.deTo.Size = New System.Drawing.Size(128, 20)
		Me.deTo.TabIndex = 2
		Me.deTo.Tag = Nothing
		Me.deTo.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
		'
		'btRefresh
		'
		Me.btRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btRefresh.Location = New System.Drawing.Point(184, 8)
		Me.btRefresh.Name = "btRefresh"
		Me.btRefresh.Size = New System.Drawing.Size(72, 24)
		Me.btRefresh.TabIndex = 3
		Me.btRefresh.Text = "Frissít"
		'
		'GroupBox1
		'
		Me.GroupBox1.Location = New System.Drawing.Point(0, 40)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(632, 8)
		Me.GroupBox1.TabIndex = 7
		Me.GroupBox1.TabStop = False
		'
		'CashFlowDS
		'
		Me.CashFlowDS.DataSetName = "CashFlowDS"
		Me.CashFlowDS.Locale = New System.Globalization.CultureInfo("en-US")
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(24, 216)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(136, 16)
		Me.Label12.TabIndex = 26
		Me.Label12.Text = "Végösszeg:"
		'
		'GroupBox2
		'
		Me.GroupBox2.Location = New System.Drawing.Point(-7, 200)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(639, 8)
		Me.GroupBox2.TabIndex = 27
		Me.GroupBox2.TabStop = False
		'
		'tbCustomer
		'
		Me.tbCustomer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.tbCustomer.CustomFormat = "#####,###0.00"
		Me.tbCustomer.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CashFlowDS.CashFlow, "BelfoldiVevoiSzamla"))
		Me.tbCustomer.DataType = GetType(Decimal)
		Me.tbCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.tbCustomer.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
		Me.tbCustomer.Location = New System.Drawing.Point(160, 56)
		Me.tbCustomer.Name = "tbCustomer"
		Me.tbCustomer.ReadOnly = True
		Me.tbCustomer.Size = New System.Drawing.Size(128, 19)
		Me.tbCustomer.TabIndex = 28
		Me.tbCustomer.TabStop = False
		Me.tbCustomer.Tag = Nothing
		Me.tbCustomer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'tbCustomerExternal
		'
		Me.tbCustomerExternal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.tbCustomerExternal.CustomFormat = "#####,###0.00"
		Me.tbCustomerExternal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CashFlowDS.CashFlow, "KulfoldiVevoiSzamla"))
		Me.tbCustomerExternal.DataType = GetType(Decimal)
		Me.tbCustomerExternal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.tbCustomerExternal.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
		Me.tbCustomerExternal.Location = New System.Drawing.Point(160, 80)
		Me.tbCustomerExternal.Name = "tbCustomerExternal"
		Me.tbCustomerExternal.ReadOnly = True
		Me.tbCustomerExternal.Size = New System.Drawing.Size(128, 19)
		Me.tbCustomerExternal.TabIndex = 29
		Me.tbCustomerExternal.TabStop = False
		Me.tbCustomerExternal.Tag = Nothing
		Me.tbCustomerExternal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'tbAdvance
		'
		Me.tbAdvance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.tbAdvance.CustomFormat = "#####,###0.00"
		Me.tbAdvance.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CashFlowDS.CashFlow, "Elolegszamla"))
		Me.tbAdvance.DataType = GetType(Decimal)
		Me.tbAdvance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.tbAdvance.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
		Me.tbAdvance.Location = New System.Drawing.Point(160, 104)
		Me.tbAdvance.Name = "tbAdvance"
		Me.tbAdvance.ReadOnly = True
		Me.tbAdvance.Size = New System.Drawing.Size(128, 19)
		Me.tbAdvance.TabIndex = 30
		Me.tbAdvance.TabStop = False
		Me.tbAdvance.Tag = Nothing
		Me.tbAdvance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'tbPayPrompt
		'
		Me.tbPayPrompt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.tbPayPrompt.CustomFormat = "#####,###0.00"
		Me.tbPayPrompt.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CashFlowDS.CashFlow, "FizetesBekero"))
		Me.tbPayPrompt.DataType = GetType(Decimal)
		Me.tbPayPrompt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.tbPayPrompt.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
		Me.tbPayPrompt.Location = New System.Drawing.Point(160, 128)
		Me.tbPayPrompt.Name = "tbPayPrompt"
		Me.tbPayPrompt.ReadOnly = True
		Me.tbPayPrompt.Size = New System.Drawing.Size(128, 19)
		Me.tbPayPrompt.TabIndex = 31
		Me.tbPayPrompt.TabStop = False
		Me.tbPayPrompt.Tag = Nothing
		Me.tbPayPrompt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'tbCashReceipt
		'
		Me.tbCashReceipt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.tbCashReceipt.CustomFormat = "#####,###0.00"
		Me.tbCashReceipt.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CashFlowDS.CashFlow, "Penztar"))
		Me.tbCashReceipt.DataType = GetType(Decimal)
		Me.tbCashReceipt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.tbCashReceipt.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
		Me.tbCashReceipt.Location = New System.Drawing.Point(160, 152)
		Me.tbCashReceipt.Name = "tbCashReceipt"
		Me.tbCashReceipt.ReadOnly = True
		Me.tbCashReceipt.Size = New System.Drawing.Size(128, 19)
		Me.tbCashReceipt.TabIndex = 32
		Me.tbCashReceipt.TabStop = False
		Me.tbCashReceipt.Tag = Nothing
		Me.tbCashReceipt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'tbCashReceiptBan
		'
		Me.tbCashReceiptBan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.tbCashReceiptBan.CustomFormat = "#####,###0.00"
		Me.tbCashReceiptBan.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CashFlowDS.CashFlow, "Bank"))
		Me.tbCashReceiptBan.DataType = GetType(Decimal)
		Me.tbCashReceiptBan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.tbCashReceiptBan.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
		Me.tbCashReceiptBan.Location = New System.Drawing.Point(160, 176)
		Me.tbCashReceiptBan.Name = "tbCashReceiptBan"
		Me.tbCashReceiptBan.ReadOnly = True
		Me.tbCashReceiptBan.Size = New System.Drawing.Size(128, 19)
		Me.tbCashReceiptBan.TabIndex = 33
		Me.tbCashReceiptBan.TabStop = False
		Me.tbCashReceiptBan.Tag = Nothing
		Me.tbCashReceiptBan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'tbSupplier
		'
		Me.tbSupplier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.tbSupplier.CustomFormat = "#####,###0.00"
		Me.tbSupplier.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CashFlowDS.CashFlow, "BelfoldiSzallitoiSzamla"))
		Me.tbSupplier.DataType = GetType(Decimal)
		Me.tbSupplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.tbSupplier.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
		Me.tbSupplier.Location = New System.Drawing.Point(472, 56)
		Me.tbSupplier.Name = "tbSupplier"
		Me.tbSupplier.ReadOnly = True
		Me.tbSupplier.Size = New System.Drawing.Size(128, 19)
		Me.tbSupplier.TabIndex = 34
		Me.tbSupplier.TabStop = False
		Me.tbSupplier.Tag = Nothing
		Me.tbSupplier.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'tbSupplierExternal
		'
		Me.tbSupplierExternal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.tbSupplierExternal.CustomFormat = "#####,###0.00"
		Me.tbSupplierExternal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CashFlowDS.CashFlow, "KulfoldiSzallitoiSzamla"))
		Me.tbSupplierExternal.DataType = GetType(Decimal)
		Me.tbSupplierExternal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.tbSupplierExternal.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
		Me.tbSupplierExternal.Location = New System.Drawing.Point(472, 80)
		Me.tbSupplierExternal.Name = "tbSupplierExternal"
		Me.tbSupplierExternal.ReadOnly = True
		Me.tbSupplierExternal.Size = New System.Drawing.Size(128, 19)
		Me.tbSupplierExternal.TabIndex = 35
		Me.tbSupplierExternal.TabStop = False
		Me.tbSupplierExternal.Tag = Nothing
		Me.tbSupplierExternal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'tbSettlement
		'
		Me.tbSettlement.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.tbSettlement.CustomFormat = "#####,###0.00"
		Me.tbSettlement.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CashFlowDS.CashFlow, "Penzugyielszamolas"))
		Me.tbSettlement.DataType = GetType(Decimal)
		Me.tbSettlement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.tbSettlement.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
		Me.tbSettlement.Location = New System.Drawing.Point(472, 104)
		Me.tbSettlement.Name = "tbSettlement"
		Me.tbSettlement.ReadOnly = True
		Me.tbSettlement.Size = New System.Drawing.Size(128, 19)
		Me.tbSettlement.TabIndex = 36
		Me.tbSettlement.TabStop = False
		Me.tbSettlement.Tag = Nothing
		Me.tbSettlement.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'tbSummary
		'
		Me.tbSummary.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.tbSummary.CustomFormat = "#####,###0.00"
		Me.tbSummary.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CashFlowDS.CashFlow, "Summary"))
		Me.tbSummary.DataType = GetType(Decimal)
		Me.tbSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.tbSummary.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
		Me.tbSummary.Location = New System.Drawing.Point(160, 216)
		Me.tbSummary.Name = "tbSummary"
		Me.tbSummary.ReadOnly = True
		Me.tbSummary.Size = New System.Drawing.Size(128, 19)
		Me.tbSummary.TabIndex = 37
		Me.tbSummary.TabStop = False
		Me.tbSummary.Tag = Nothing
		Me.tbSummary.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label13
		'
		Me.Label13.Location = New System.Drawing.Point(288, 56)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(32, 16)
		Me.Label13.TabIndex = 38
		Me.Label13.Text = "HUF"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label14
		'
		Me.Label14.Location = New System.Drawing.Point(288, 80)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(32, 16)
		Me.Label14.TabIndex = 39
		Me.Label14.Text = "HUF"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label15
		'
		Me.Label15.Location = New System.Drawing.Point(288, 104)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(32, 16)
		Me.Label15.TabIndex = 40
		Me.Label15.Text = "HUF"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label16
		'
		Me.Label16.Location = New System.Drawing.Point(288, 128)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(32, 16)
		Me.Label16.TabIndex = 41
		Me.Label16.Text = "HUF"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label17
		'
		Me.Label17.Location = New System.Drawing.Point(288, 152)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(32, 16)
		Me.Label17.TabIndex = 42
		Me.Label17.Text = "HUF"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label18
		'
		Me.Label18.Location = New System.Drawing.Point(288, 176)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(32, 16)
		Me.Label18.TabIndex = 43
		Me.Label18.Text = "HUF"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label19
		'
		Me.Label19.Location = New System.Drawing.Point(600, 56)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(32, 16)
		Me.Label19.TabIndex = 44
		Me.Label19.Text = "HUF"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label20
		'
		Me.Label20.Location = New System.Drawing.Point(600, 80)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(32, 16)
		Me.Label20.TabIndex = 45
		Me.Label20.Text = "HUF"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label21
		'
		Me.Label21.Location = New System.Drawing.Point(600, 104)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(32, 16)
		Me.Label21.TabIndex = 46
		Me.Label21.Text = "HUF"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label22
		'
		Me.Label22.Location = New System.Drawing.Point(288, 216)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(32, 16)
		Me.Label22.TabIndex = 47
		Me.Label22.Text = "HUF"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'sb
		'
		Me.sb.Location = New System.Drawing.Point(0, 241)
		Me.sb.Name = "sb"
		Me.sb.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbp})
		Me.sb.ShowPanels = True
		Me.sb.Size = New System.Drawing.Size(634, 22)
		Me.sb.TabIndex = 48
		'
		'sbp
		'
		Me.sbp.Width = 300
		'
		'cbCustomer
		'
		Me.cbCustomer.CausesValidation = False
		Me.cbCustomer.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CashFlowSettingsView, "cfs_Customer"))
		Me.cbCustomer.Location = New System.Drawing.Point(8, 56)
		Me.cbCustomer.Name = "cbCustomer"
		Me.cbCustomer.Size = New System.Drawing.Size(152, 16)
		Me.cbCustomer.TabIndex = 49
		Me.cbCustomer.Text = "Belföldi vevői számla:"
		'
		'CashFlowSettingsView
		'
		Me.CashFlowSettingsView.Table = Me.CashFlowDS.istCashFlowSettings
		'
		'cbCustomerExternal
		'
		Me.cbCustomerExternal.CausesValidation = False
		Me.cbCustomerExternal.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CashFlowSettingsView, "cfs_CustomerExternal"))
		Me.cbCustomerExternal.Location = New System.Drawing.Point(8, 80)
		Me.cbCustomerExternal.Name = "cbCustomerExternal"
		Me.cbCustomerExternal.Size = New System.Drawing.Size(152, 16)
		Me.cbCustomerExternal.TabIndex = 50
		Me.cbCustomerExternal.Text = "Külföldi vevői számla:"
		'
		'cbAdvance
		'
		Me.cbAdvance.CausesValidation = False
		Me.cbAdvance.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CashFlowSettingsView, "cfs_Advance"))
		Me.cbAdvance.Location = New System.Drawing.Point(8, 104)
		Me.cbAdvance.Name = "cbAdvance"
		Me.cbAdvance.Size = New System.Drawing.Size(152, 16)
		Me.cbAdvance.TabIndex = 51
		Me.cbAdvance.Text = "Előleg számla:"
		'
		'cbPayPrompt
		'
		Me.cbPayPrompt.CausesValidation = False
		Me.cbPayPrompt.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CashFlowSettingsView, "cfs_PayPrompt"))
		Me.cbPayPrompt.Location = New System.Drawing.Point(8, 128)
		Me.cbPayPrompt.Name = "cbPayPrompt"
		Me.cbPayPrompt.Size = New System.Drawing.Size(152, 16)
		Me.cbPayPrompt.TabIndex = 52
		Me.cbPayPrompt.Text = "Fizetés bekérő:"
		'
		'cbCashReceipt
		'
		Me.cbCashReceipt.CausesValidation = False
		Me.cbCashReceipt.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CashFlowSettingsView, "cfs_CashReceipt"))
		Me.cbCashReceipt.Location = New System.Drawing.Point(8, 152)
		Me.cbCashReceipt.Name = "cbCashReceipt"
		Me.cbCashReceipt.Size = New System.Drawing.Size(152, 16)
		Me.cbCashReceipt.TabIndex = 53
		Me.cbCashReceipt.Text = "Pénztár:"
		'
		'cbCashReceiptBank
		'
		Me.cbCashReceiptBank.CausesValidation = False
		Me.cbCashReceiptBank.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CashFlowSettingsView, "cfs_CashReceiptBank"))
		Me.cbCashReceiptBank.Location = New System.Drawing.Point(8, 176)
		Me.cbCashReceiptBank.Name = "cbCashReceiptBank"
		Me.cbCashReceiptBank.Size = New System.Drawing.Size(152, 16)
		Me.cbCashReceiptBank.TabIndex = 54
		Me.cbCashReceiptBank.Text = "Bank:"
		'
		'cbSupplier
		'
		Me.cbSupplier.CausesValidation = False
		Me.cbSupplier.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CashFlowSettingsView, "cfs_Supplier"))
		Me.cbSupplier.Location = New System.Drawing.Point(320, 56)
		Me.cbSupplier.Name = "cbSupplier"
		Me.cbSupplier.Size = New System.Drawing.Size(152, 16)
		Me.cbSupplier.TabIndex = 55
		Me.cbSupplier.Text = "Szállítói számla:"
		'
		'cbSupplierExternal
		'
		Me.cbSupplierExternal.CausesValidation = False
		Me.cbSupplierExternal.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CashFlowSettingsView, "cfs_SupplierExternal"))
		Me.cbSupplierExternal.Location = New System.Drawing.Point(320, 80)
		Me.cbSupplierExternal.Name = "cbSupplierExternal"
		Me.cbSupplierExternal.Size = New System.Drawing.Size(152, 16)
		Me.cbSupplierExternal.TabIndex = 56
		Me.cbSupplierExternal.Text = "Külföldi szállítói számla:"
		'
		'cbSettlement
		'
		Me.cbSettlement.CausesValidation = False
		Me.cbSettlement.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CashFlowSettingsView, "cfs_Settlement"))
		Me.cbSettlement.Location = New System.Drawing.Point(320, 104)
		Me.cbSettlement.Name = "cbSettlement"
		Me.cbSettlement.Size = New System.Drawing.Size(152, 16)
		Me.cbSettlement.TabIndex = 57
		Me.cbSettlement.Text = "Pénzügyi elszámolás:"
		'
		'daldelorCashFlow
		'
		Me.AcceptButton = Me.btRefresh
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(634, 263)
		Me.Controls.Add(Me.cbSettlement)
		Me.Controls.Add(Me.cbSupplierExternal)
		Me.Controls.Add(Me.cbSupplier)
		Me.Controls.Add(Me.cbCashReceiptBank)
		Me.Controls.Add(Me.cbCashReceipt)
		Me.Controls.Add(Me.cbPayPrompt)
		Me.Controls.Add(Me.cbAdvance)
		Me.Controls.Add(Me.cbCustomerExternal)
		Me.Controls.Add(Me.cbCustomer)
		Me.Controls.Add(Me.sb)
		Me.Controls.Add(Me.Label22)
		Me.Controls.Add(Me.Label21)
		Me.Controls.Add(Me.Label20)
		Me.Controls.Add(Me.Label19)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.tbSummary)
		Me.Controls.Add(Me.tbSettlement)
		Me.Controls.Add(Me.tbSupplierExternal)
		Me.Controls.Add(Me.tbSupplier)
		Me.Controls.Add(Me.tbCashReceiptBan)
		Me.Controls.Add(Me.tbCashReceipt)
		Me.Controls.Add(Me.tbPayPrompt)
		Me.Controls.Add(Me.tbAdvance)
		Me.Controls.Add(Me.tbCustomerExternal)
		Me.Controls.Add(Me.tbCustomer)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.btRefresh)
		Me.Controls.Add(Me.deTo)
		Me.Controls.Add(Me.Label1)
		Me.Name = "daldelorCashFlow"
		Me.Text = "CashFlow kimutatás"
		Me.Controls.SetChildIndex(Me.Label1, 0)
		Me.Controls.SetChildIndex(Me.deTo, 0)
		Me.Controls.SetChildIndex(Me.btRefresh, 0)
		Me.Controls.SetChildIndex(Me.GroupBox1, 0)
		Me.Controls.SetChildIndex(Me.Label12, 0)
		Me.Controls.SetChildIndex(Me.GroupBox2, 0)
		Me.Controls.SetChildIndex(Me.tbCustomer, 0)
		Me.Controls.SetChildIndex(Me.tbCustomerExternal, 0)
		Me.Controls.SetChildIndex(Me.tbAdvance, 0)
		Me.Controls.SetChildIndex(Me.tbPayPrompt, 0)
		Me.Controls.SetChildIndex(Me.tbCashReceipt, 0)
		Me.Controls.SetChildIndex(Me.tbCashReceiptBan, 0)
		Me.Controls.SetChildIndex(Me.tbSupplier, 0)
		Me.Controls.SetChildIndex(Me.tbSupplierExternal, 0)
		Me.Controls.SetChildIndex(Me.tbSettlement, 0)
		Me.Controls.SetChildIndex(Me.tbSummary, 0)
		Me.Controls.SetChildIndex(Me.Label13, 0)
		Me.Controls.SetChildIndex(Me.Label14, 0)
		Me.Controls.SetChildIndex(Me.Label15, 0)
		Me.Controls.SetChildIndex(Me.Label16, 0)
		Me.Controls.SetChildIndex(Me.Label17, 0)
		Me.Controls.SetChildIndex(Me.Label18, 0)
		Me.Controls.SetChildIndex(Me.Label19, 0)
		Me.Controls.SetChildIndex(Me.Label20, 0)
		Me.Controls.SetChildIndex(Me.Label21, 0)
		Me.Controls.SetChildIndex(Me.Label22, 0)
		Me.Controls.SetChildIndex(Me.sb, 0)
		Me.Controls.SetChildIndex(Me.cbCustomer, 0)
		Me.Controls.SetChildIndex(Me.cbCustomerExternal, 0)
		Me.Controls.SetChildIndex(Me.cbAdvance, 0)
		Me.Controls.SetChildIndex(Me.cbPayPrompt, 0)
		Me.Controls.SetChildIndex(Me.cbCashReceipt, 0)
		Me.Controls.SetChildIndex(Me.cbCashReceiptBank, 0)
		Me.Controls.SetChildIndex(Me.cbSupplier, 0)
		Me.Controls.SetChildIndex(Me.cbSupplierExternal, 0)
		Me.Controls.SetChildIndex(Me.cbSettlement, 0)
		CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.deTo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CashFlowDS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tbCustomer, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tbCustomerExternal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tbAdvance, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tbPayPrompt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tbCashReceipt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tbCashReceiptBan, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tbSupplier, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tbSupplierExternal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tbSettlement, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tbSummary, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sbp, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CashFlowSettingsView, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
