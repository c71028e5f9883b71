Partial Public Class daldelorRealizeService
    Inherits CaltaVik.DataForm

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RealizeServiceLB As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents l_realserv_Code As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RealizeServiceDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents c_realserv_Name As System.Windows.Forms.TextBox
    Friend WithEvents realserv_pretence_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents realserv_vat_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents c_realserv_Code As System.Windows.Forms.TextBox
    Friend WithEvents c_realserv_Sign As System.Windows.Forms.TextBox
    Friend WithEvents realserv_Active As System.Windows.Forms.CheckBox
    Friend WithEvents realserv_CenterView As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PriceGB As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UnitGrossPrice As C1.Win.C1Input.C1TextBox
    Friend WithEvents RealizeServiceDS As RealizeServiceDS
    Friend WithEvents Quantity As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents realserv_Interior As System.Windows.Forms.CheckBox
    Friend WithEvents realserv_EU As System.Windows.Forms.CheckBox
    Friend WithEvents realserv_NonEU As System.Windows.Forms.CheckBox
    Friend WithEvents CurrencyLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents vatchange_vat_TechId_To As System.Windows.Forms.ComboBox
    Friend WithEvents vatchange_Date As C1.Win.C1Input.C1DateEdit
    Friend WithEvents VATView As System.Data.DataView
    Friend WithEvents VATChangeView As System.Data.DataView
    Friend WithEvents VatChangeLabel As System.Windows.Forms.Label
    Friend WithEvents TolLabel As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents realserv_Comment As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents UnitNetPrice As C1.Win.C1Input.C1TextBox
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorRealizeService))
        Me.RealizeServiceLB = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.c_realserv_Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.realserv_pretence_TechId = New System.Windows.Forms.ComboBox()
        Me.RealizeServiceDS = New Finance.RealizeServiceDS()
        Me.realserv_vat_TechId = New System.Windows.Forms.ComboBox()
        Me.VATView = New System.Data.DataView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.c_realserv_Code = New System.Windows.Forms.TextBox()
        Me.l_realserv_Code = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.c_realserv_Sign = New System.Windows.Forms.TextBox()
        Me.realserv_Active = New System.Windows.Forms.CheckBox()
        Me.realserv_CenterView = New System.Windows.Forms.CheckBox()
        Me.RealizeServiceDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.PriceGB = New System.Windows.Forms.GroupBox()
        Me.UnitNetPrice = New C1.Win.C1Input.C1TextBox()
        Me.CurrencyLabel = New System.Windows.Forms.Label()
        Me.Quantity = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.UnitGrossPrice = New C1.Win.C1Input.C1TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.realserv_Interior = New System.Windows.Forms.CheckBox()
        Me.realserv_EU = New System.Windows.Forms.CheckBox()
        Me.realserv_NonEU = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.vatchange_vat_TechId_To = New System.Windows.Forms.ComboBox()
        Me.VATChangeView = New System.Data.DataView()
        Me.VatChangeLabel = New System.Windows.Forms.Label()
        Me.vatchange_Date = New C1.Win.C1Input.C1DateEdit()
        Me.TolLabel = New System.Windows.Forms.Label()
        Me.realserv_Comment = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealizeServiceDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PriceGB.SuspendLayout()
        CType(Me.UnitNetPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitGrossPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATChangeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vatchange_Date, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.RealizeServiceDS.istRealizeService
        '
        'RealizeServiceLB
        '
        Me.RealizeServiceLB.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.RealizeServiceLB.DataSource = Me.ParentView
        Me.RealizeServiceLB.DisplayMember = "FullName"
        Me.RealizeServiceLB.Location = New System.Drawing.Point(8, 8)
        Me.RealizeServiceLB.Name = "RealizeServiceLB"
        Me.RealizeServiceLB.Size = New System.Drawing.Size(259, 355)
        Me.RealizeServiceLB.TabIndex = 0
        Me.RealizeServiceLB.Tag = "CONTROL"
        Me.RealizeServiceLB.ValueMember = "realserv_UniId"
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(272, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Megnevezés:"
        '
        'c_realserv_Name
        '
        Me.c_realserv_Name.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_realserv_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "realserv_Name"))
        Me.c_realserv_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_realserv_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_realserv_Name.Location = New System.Drawing.Point(360, 16)
        Me.c_realserv_Name.Name = "c_realserv_Name"
        Me.c_realserv_Name.Size = New System.Drawing.Size(264, 20)
        Me.c_realserv_Name.TabIndex = 1
        Me.c_realserv_Name.Tag = "INPUT-SEARCH"
        Me.c_realserv_Name.Text = ""
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(272, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Jogcím:"
        '
        'realserv_pretence_TechId
        '
        Me.realserv_pretence_TechId.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.realserv_pretence_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "realserv_pretence_TechId"))
        Me.realserv_pretence_TechId.DataSource = Me.RealizeServiceDS.istPretence
        Me.realserv_pretence_TechId.DisplayMember = "pretence_Name"
        Me.realserv_pretence_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.realserv_pretence_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.realserv_pretence_TechId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.realserv_pretence_TechId.ItemHeight = 13
        Me.realserv_pretence_TechId.Location = New System.Drawing.Point(360, 40)
        Me.realserv_pretence_TechId.Name = "realserv_pretence_TechId"
        Me.realserv_pretence_TechId.Size = New System.Drawing.Size(264, 21)
        Me.realserv_pretence_TechId.TabIndex = 2
        Me.realserv_pretence_TechId.Tag = "INPUT"
        Me.realserv_pretence_TechId.ValueMember = "pretence_TechId"
        '
        'RealizeServiceDS
        '
        Me.RealizeServiceDS.DataSetName = "RealizeServiceDS"
        Me.RealizeServiceDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'realserv_vat_TechId
        '
        Me.realserv_vat_TechId.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.realserv_vat_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "realserv_vat_TechId"))
        Me.realserv_vat_TechId.DataSource = Me.VATView
        Me.realserv_vat_TechId.DisplayMember = "vat_Name"
        Me.realserv_vat_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.realserv_vat_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.realserv_vat_TechId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.realserv_vat_TechId.ItemHeight = 13
        Me.realserv_vat_TechId.Location = New System.Drawing.Point(360, 64)
        Me.realserv_vat_TechId.Name = "realserv_vat_TechId"
        Me.realserv_vat_TechId.Size = New System.Drawing.Size(264, 21)
        Me.realserv_vat_TechId.TabIndex = 3
        Me.realserv_vat_TechId.Tag = "INPUT"
        Me.realserv_vat_TechId.ValueMember = "vat_TechId"
        '
        'VATView
        '
        Me.VATView.RowFilter = "vat_UniId<>17"
        Me.VATView.Table = Me.RealizeServiceDS.istVAT
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(272, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "ÁFA:"
        '
        'c_realserv_Code
        '
        Me.c_realserv_Code.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_realserv_Code.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.c_realserv_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "realserv_Code"))
        Me.c_realserv_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_realserv_Code, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_realserv_Code.Location = New System.Drawing.Point(360, 112)
        Me.c_realserv_Code.Name = "c_realserv_Code"
        Me.c_realserv_Code.Size = New System.Drawing.Size(264, 20)
        Me.c_realserv_Code.TabIndex = 4
        Me.c_realserv_Code.Tag = "INPUT"
        Me.c_realserv_Code.Text = ""
        '
        'l_realserv_Code
        '
        Me.l_realserv_Code.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.l_realserv_Code.Location = New System.Drawing.Point(272, 115)
        Me.l_realserv_Code.Name = "l_realserv_Code"
        Me.l_realserv_Code.Size = New System.Drawing.Size(128, 16)
        Me.l_realserv_Code.TabIndex = 80
        Me.l_realserv_Code.Text = "VTSZ vagy SZJ:"
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(272, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 16)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "Mennyiségi egys.:"
        '
        'c_realserv_Sign
        '
        Me.c_realserv_Sign.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_realserv_Sign.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "realserv_Sign"))
        Me.c_realserv_Sign.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_realserv_Sign, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_realserv_Sign.Location = New System.Drawing.Point(360, 136)
        Me.c_realserv_Sign.Name = "c_realserv_Sign"
        Me.c_realserv_Sign.Size = New System.Drawing.Size(264, 20)
        Me.c_realserv_Sign.TabIndex = 5
        Me.c_realserv_Sign.Tag = "INPUT"
        Me.c_realserv_Sign.Text = ""
        '
        'realserv_Active
        '
        Me.realserv_Active.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "realserv_Active"))
        Me.realserv_Active.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.realserv_Active.Location = New System.Drawing.Point(272, 192)
        Me.realserv_Active.Name = "realserv_Active"
        Me.realserv_Active.Size = New System.Drawing.Size(176, 24)
        Me.realserv_Active.TabIndex = 6
        Me.realserv_Active.Tag = "INPUT"
        Me.realserv_Active.Text = "Aktív"
        '
        'realserv_CenterView
        '
        Me.realserv_CenterView.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "realserv_CenterView"))
        Me.realserv_CenterView.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.realserv_CenterView.Location = New System.Drawing.Point(272, 216)
        Me.realserv_CenterView.Name = "realserv_CenterView"
        Me.realserv_CenterView.Size = New System.Drawing.Size(176, 24)
        Me.realserv_CenterView.TabIndex = 7
        Me.realserv_CenterView.Tag = "INPUT"
        Me.realserv_CenterView.Text = "Csak a Központban látszik"
        '
        'RealizeServiceDA
        '
        Me.RealizeServiceDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.RealizeServiceDA.InsertCommand = Me.SqlInsertCommand1
        Me.RealizeServiceDA.SelectCommand = Me.SqlSelectCommand1
        Me.RealizeServiceDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istRealizeService", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("FullName", "FullName"), New System.Data.Common.DataColumnMapping("realserv_UniId", "realserv_UniId"), New System.Data.Common.DataColumnMapping("realserv_TechId", "realserv_TechId"), New System.Data.Common.DataColumnMapping("realserv_SysActive", "realserv_SysActive"), New System.Data.Common.DataColumnMapping("realserv_pretence_TechId", "realserv_pretence_TechId"), New System.Data.Common.DataColumnMapping("realserv_vat_TechId", "realserv_vat_TechId"), New System.Data.Common.DataColumnMapping("realserv_Name", "realserv_Name"), New System.Data.Common.DataColumnMapping("realserv_Code", "realserv_Code"), New System.Data.Common.DataColumnMapping("realserv_Sign", "realserv_Sign"), New System.Data.Common.DataColumnMapping("realserv_Active", "realserv_Active"), New System.Data.Common.DataColumnMapping("realserv_CenterView", "realserv_CenterView"), New System.Data.Common.DataColumnMapping("realserv_Margin", "realserv_Margin"), New System.Data.Common.DataColumnMapping("realserv_Protected", "realserv_Protected"), New System.Data.Common.DataColumnMapping("realserv_Service", "realserv_Service"), New System.Data.Common.DataColumnMapping("realserv_Interior", "realserv_Interior"), New System.Data.Common.DataColumnMapping("realserv_EU", "realserv_EU"), New System.Data.Common.DataColumnMapping("realserv_NonEU", "realserv_NonEU"), New System.Data.Common.DataColumnMapping("realserv_FlightTicket", "realserv_FlightTicket"), New System.Data.Common.DataColumnMapping("realserv_Tax", "realserv_Tax"), New System.Data.Common.DataColumnMapping("realserv_InvoiceString", "realserv_InvoiceString"), New System.Data.Common.DataColumnMapping("realserv_Comment", "realserv_Comment"), New System.Data.Common.DataColumnMapping("realserv_realservtype_UniId", "realserv_realservtype_UniId"), New System.Data.Common.DataColumnMapping("vatchange_Date", "vatchange_Date"), New System.Data.Common.DataColumnMapping("vatchange_vat_TechId_To", "vatchange_vat_TechId_To")})})
        Me.RealizeServiceDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istRealizeServiceSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_realserv_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "realserv_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istRealizeServiceSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_TechId", System.Data.SqlDbType.Int, 4, "realserv_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_SysActive", System.Data.SqlDbType.Bit, 1, "realserv_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_pretence_TechId", System.Data.SqlDbType.Int, 4, "realserv_pretence_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_vat_TechId", System.Data.SqlDbType.Int, 4, "realserv_vat_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Name", System.Data.SqlDbType.NVarChar, 50, "realserv_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Code", System.Data.SqlDbType.NVarChar, 20, "realserv_Code"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Sign", System.Data.SqlDbType.NVarChar, 20, "realserv_Sign"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Active", System.Data.SqlDbType.Bit, 1, "realserv_Active"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_CenterView", System.Data.SqlDbType.Bit, 1, "realserv_CenterView"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Margin", System.Data.SqlDbType.Bit, 1, "realserv_Margin"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Protected", System.Data.SqlDbType.Bit, 1, "realserv_Protected"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Service", System.Data.SqlDbType.Bit, 1, "realserv_Service"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Interior", System.Data.SqlDbType.Bit, 1, "realserv_Interior"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_EU", System.Data.SqlDbType.Bit, 1, "realserv_EU"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_NonEU", System.Data.SqlDbType.Bit, 1, "realserv_NonEU"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_InvoiceString", System.Data.SqlDbType.Bit, 1, "realserv_InvoiceString"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Comment", System.Data.SqlDbType.NVarChar, 200, "realserv_Comment"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istRealizeServiceSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istRealizeServiceSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_TechId", System.Data.SqlDbType.Int, 4, "realserv_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_SysActive", System.Data.SqlDbType.Bit, 1, "realserv_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_pretence_TechId", System.Data.SqlDbType.Int, 4, "realserv_pretence_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_vat_TechId", System.Data.SqlDbType.Int, 4, "realserv_vat_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Name", System.Data.SqlDbType.NVarChar, 50, "realserv_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Code", System.Data.SqlDbType.NVarChar, 20, "realserv_Code"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Sign", System.Data.SqlDbType.NVarChar, 20, "realserv_Sign"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Active", System.Data.SqlDbType.Bit, 1, "realserv_Active"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_CenterView", System.Data.SqlDbType.Bit, 1, "realserv_CenterView"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_realserv_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "realserv_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_UniId", System.Data.SqlDbType.Int, 4, "realserv_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Margin", System.Data.SqlDbType.Bit, 1, "realserv_Margin"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Protected", System.Data.SqlDbType.Bit, 1, "realserv_Protected"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Service", System.Data.SqlDbType.Bit, 1, "realserv_Service"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Interior", System.Data.SqlDbType.Bit, 1, "realserv_Interior"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_EU", System.Data.SqlDbType.Bit, 1, "realserv_EU"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_NonEU", System.Data.SqlDbType.Bit, 1, "realserv_NonEU"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_InvoiceString", System.Data.SqlDbType.Bit, 1, "realserv_InvoiceString"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@realserv_Comment", System.Data.SqlDbType.NVarChar, 200, "realserv_Comment"))
        '
        'PriceGB
        '
        Me.PriceGB.Controls.Add(Me.UnitNetPrice)
        Me.PriceGB.Controls.Add(Me.CurrencyLabel)
        Me.PriceGB.Controls.Add(Me.Quantity)
        Me.PriceGB.Controls.Add(Me.Label6)
        Me.PriceGB.Controls.Add(Me.UnitGrossPrice)
        Me.PriceGB.Controls.Add(Me.Label5)
        Me.PriceGB.Controls.Add(Me.Label8)
        Me.PriceGB.Location = New System.Drawing.Point(272, 288)
        Me.PriceGB.Name = "PriceGB"
        Me.PriceGB.Size = New System.Drawing.Size(352, 72)
        Me.PriceGB.TabIndex = 86
        Me.PriceGB.TabStop = False
        '
        'UnitNetPrice
        '
        Me.UnitNetPrice.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.UnitNetPrice.CustomFormat = "######,####0.#0"
        Me.UnitNetPrice.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "UnitNetPrice"))
        Me.UnitNetPrice.DataType = GetType(System.Decimal)
        Me.ErrorProvider.SetError(Me.UnitNetPrice, "jjj")
        Me.UnitNetPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.UnitNetPrice.FormatType = C1.Win.C1Input.FormatTypeEnum.DoubleNumber
        Me.ErrorProvider.SetIconAlignment(Me.UnitNetPrice, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ErrorProvider.SetIconPadding(Me.UnitNetPrice, 2)
        Me.UnitNetPrice.Location = New System.Drawing.Point(112, 40)
        Me.UnitNetPrice.Name = "UnitNetPrice"
        Me.UnitNetPrice.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.Decimal
        Me.UnitNetPrice.Size = New System.Drawing.Size(110, 19)
        Me.UnitNetPrice.TabIndex = 10
        Me.UnitNetPrice.Tag = Nothing
        Me.UnitNetPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CurrencyLabel
        '
        Me.CurrencyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CurrencyLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CurrencyLabel.Location = New System.Drawing.Point(224, 16)
        Me.CurrencyLabel.Name = "CurrencyLabel"
        Me.CurrencyLabel.Size = New System.Drawing.Size(40, 48)
        Me.CurrencyLabel.TabIndex = 9
        Me.CurrencyLabel.Text = "HUF"
        Me.CurrencyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Quantity
        '
        Me.Quantity.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.Quantity.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "Quantity"))
        Me.Quantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Quantity.Location = New System.Drawing.Point(272, 32)
        Me.Quantity.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.Quantity.Name = "Quantity"
        Me.Quantity.Size = New System.Drawing.Size(48, 20)
        Me.Quantity.TabIndex = 8
        Me.Quantity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Quantity.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(320, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "db."
        '
        'UnitGrossPrice
        '
        Me.UnitGrossPrice.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.UnitGrossPrice.CustomFormat = "######,####0.#0"
        Me.UnitGrossPrice.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "UnitGrossPrice"))
        Me.UnitGrossPrice.DataType = GetType(System.Decimal)
        Me.ErrorProvider.SetError(Me.UnitGrossPrice, "jjj")
        Me.UnitGrossPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.UnitGrossPrice.FormatType = C1.Win.C1Input.FormatTypeEnum.DoubleNumber
        Me.ErrorProvider.SetIconAlignment(Me.UnitGrossPrice, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ErrorProvider.SetIconPadding(Me.UnitGrossPrice, 2)
        Me.UnitGrossPrice.Location = New System.Drawing.Point(112, 16)
        Me.UnitGrossPrice.Name = "UnitGrossPrice"
        Me.UnitGrossPrice.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.Decimal
        Me.UnitGrossPrice.Size = New System.Drawing.Size(110, 19)
        Me.UnitGrossPrice.TabIndex = 5
        Me.UnitGrossPrice.Tag = Nothing
        Me.UnitGrossPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Bruttó egységár:"
        '
        'Label8
        '
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(8, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 17)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Nettó egységár:"
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "realserv_Service"))
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(272, 240)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(176, 24)
        Me.CheckBox1.TabIndex = 87
        Me.CheckBox1.Tag = "INPUT"
        Me.CheckBox1.Text = "Szolgáltatásoknál választható"
        '
        'realserv_Interior
        '
        Me.realserv_Interior.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "realserv_Interior"))
        Me.ErrorProvider.SetIconAlignment(Me.realserv_Interior, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.realserv_Interior.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.realserv_Interior.Location = New System.Drawing.Point(520, 192)
        Me.realserv_Interior.Name = "realserv_Interior"
        Me.realserv_Interior.TabIndex = 88
        Me.realserv_Interior.Tag = "INPUT"
        Me.realserv_Interior.Text = "Belföld"
        '
        'realserv_EU
        '
        Me.realserv_EU.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "realserv_EU"))
        Me.ErrorProvider.SetIconAlignment(Me.realserv_EU, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.realserv_EU.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.realserv_EU.Location = New System.Drawing.Point(520, 216)
        Me.realserv_EU.Name = "realserv_EU"
        Me.realserv_EU.TabIndex = 89
        Me.realserv_EU.Tag = "INPUT"
        Me.realserv_EU.Text = "EU"
        '
        'realserv_NonEU
        '
        Me.realserv_NonEU.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "realserv_NonEU"))
        Me.ErrorProvider.SetIconAlignment(Me.realserv_NonEU, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.realserv_NonEU.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.realserv_NonEU.Location = New System.Drawing.Point(520, 240)
        Me.realserv_NonEU.Name = "realserv_NonEU"
        Me.realserv_NonEU.TabIndex = 90
        Me.realserv_NonEU.Tag = "INPUT"
        Me.realserv_NonEU.Text = "EU-n kívül"
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "realserv_InvoiceString"))
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(272, 264)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(352, 24)
        Me.CheckBox2.TabIndex = 91
        Me.CheckBox2.Tag = "INPUT"
        Me.CheckBox2.Text = "Számlán 'Az okmány közvetített szolgáltatást tartalmaz' szöveg"
        '
        'vatchange_vat_TechId_To
        '
        Me.vatchange_vat_TechId_To.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.vatchange_vat_TechId_To.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "vatchange_vat_TechId_To"))
        Me.vatchange_vat_TechId_To.DataSource = Me.VATChangeView
        Me.vatchange_vat_TechId_To.DisplayMember = "vat_Name"
        Me.vatchange_vat_TechId_To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.vatchange_vat_TechId_To.Enabled = False
        Me.vatchange_vat_TechId_To.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.vatchange_vat_TechId_To, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.vatchange_vat_TechId_To.ItemHeight = 13
        Me.vatchange_vat_TechId_To.Location = New System.Drawing.Point(488, 88)
        Me.vatchange_vat_TechId_To.Name = "vatchange_vat_TechId_To"
        Me.vatchange_vat_TechId_To.Size = New System.Drawing.Size(136, 21)
        Me.vatchange_vat_TechId_To.TabIndex = 92
        Me.vatchange_vat_TechId_To.Tag = ""
        Me.vatchange_vat_TechId_To.ValueMember = "vat_TechId"
        '
        'VATChangeView
        '
        Me.VATChangeView.Table = Me.RealizeServiceDS.istVAT
        '
        'VatChangeLabel
        '
        Me.VatChangeLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VatChangeLabel.Location = New System.Drawing.Point(272, 91)
        Me.VatChangeLabel.Name = "VatChangeLabel"
        Me.VatChangeLabel.Size = New System.Drawing.Size(152, 17)
        Me.VatChangeLabel.TabIndex = 93
        Me.VatChangeLabel.Text = "ÁFA változás:"
        '
        'vatchange_Date
        '
        Me.vatchange_Date.BackColor = System.Drawing.Color.LightYellow
        Me.vatchange_Date.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "vatchange_Date"))
        Me.vatchange_Date.Enabled = False
        Me.vatchange_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.vatchange_Date.FormatType = C1.Win.C1Input.FormatTypeEnum.DateOnly
        Me.vatchange_Date.Location = New System.Drawing.Point(360, 88)
        Me.vatchange_Date.Name = "vatchange_Date"
        Me.vatchange_Date.Size = New System.Drawing.Size(104, 20)
        Me.vatchange_Date.TabIndex = 94
        Me.vatchange_Date.Tag = Nothing
        Me.vatchange_Date.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'TolLabel
        '
        Me.TolLabel.AutoSize = True
        Me.TolLabel.Location = New System.Drawing.Point(464, 91)
        Me.TolLabel.Name = "TolLabel"
        Me.TolLabel.Size = New System.Drawing.Size(20, 16)
        Me.TolLabel.TabIndex = 95
        Me.TolLabel.Text = "-tól"
        '
        'realserv_Comment
        '
        Me.realserv_Comment.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.realserv_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "realserv_Comment"))
        Me.realserv_Comment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.realserv_Comment, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.realserv_Comment.Location = New System.Drawing.Point(360, 160)
        Me.realserv_Comment.Name = "realserv_Comment"
        Me.realserv_Comment.Size = New System.Drawing.Size(264, 20)
        Me.realserv_Comment.TabIndex = 6
        Me.realserv_Comment.Tag = "INPUT"
        Me.realserv_Comment.Text = "realserv_Comment"
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(272, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 16)
        Me.Label7.TabIndex = 97
        Me.Label7.Text = "Megjegyzés:"
        '
        'daldelorRealizeService
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(632, 367)
        Me.Controls.Add(Me.realserv_Comment)
        Me.Controls.Add(Me.vatchange_Date)
        Me.Controls.Add(Me.VatChangeLabel)
        Me.Controls.Add(Me.vatchange_vat_TechId_To)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.realserv_NonEU)
        Me.Controls.Add(Me.realserv_EU)
        Me.Controls.Add(Me.realserv_Interior)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.PriceGB)
        Me.Controls.Add(Me.realserv_CenterView)
        Me.Controls.Add(Me.realserv_Active)
        Me.Controls.Add(Me.c_realserv_Sign)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.c_realserv_Code)
        Me.Controls.Add(Me.realserv_vat_TechId)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.realserv_pretence_TechId)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.c_realserv_Name)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RealizeServiceLB)
        Me.Controls.Add(Me.l_realserv_Code)
        Me.Controls.Add(Me.TolLabel)
        Me.Controls.Add(Me.Label7)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Log = True
        Me.Name = "daldelorRealizeService"
        Me.Text = "Számlaelemek"
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.TolLabel, 0)
        Me.Controls.SetChildIndex(Me.l_realserv_Code, 0)
        Me.Controls.SetChildIndex(Me.RealizeServiceLB, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.c_realserv_Name, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.realserv_pretence_TechId, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.realserv_vat_TechId, 0)
        Me.Controls.SetChildIndex(Me.c_realserv_Code, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.c_realserv_Sign, 0)
        Me.Controls.SetChildIndex(Me.realserv_Active, 0)
        Me.Controls.SetChildIndex(Me.realserv_CenterView, 0)
        Me.Controls.SetChildIndex(Me.PriceGB, 0)
        Me.Controls.SetChildIndex(Me.CheckBox1, 0)
        Me.Controls.SetChildIndex(Me.realserv_Interior, 0)
        Me.Controls.SetChildIndex(Me.realserv_EU, 0)
        Me.Controls.SetChildIndex(Me.realserv_NonEU, 0)
        Me.Controls.SetChildIndex(Me.CheckBox2, 0)
        Me.Controls.SetChildIndex(Me.vatchange_vat_TechId_To, 0)
        Me.Controls.SetChildIndex(Me.VatChangeLabel, 0)
        Me.Controls.SetChildIndex(Me.vatchange_Date, 0)
        Me.Controls.SetChildIndex(Me.realserv_Comment, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealizeServiceDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PriceGB.ResumeLayout(False)
        CType(Me.UnitNetPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quantity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitGrossPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATChangeView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vatchange_Date, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
