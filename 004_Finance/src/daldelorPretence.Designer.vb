Partial Class daldelorPretence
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents pretence_pretencetype_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents c_pretence_Name As System.Windows.Forms.TextBox
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PretenceDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents PretenceDS As Finance.PretenceDS
    Friend WithEvents PretenceTreeView As System.Windows.Forms.TreeView
    Friend WithEvents c_pretence_LedgerNumVAT As System.Windows.Forms.TextBox
    Friend WithEvents c_pretenceNumNonEU As System.Windows.Forms.TextBox
    Friend WithEvents c_pretence_LedgerNumEU As System.Windows.Forms.TextBox
    Friend WithEvents c_pretence_LedgerNumInterior As System.Windows.Forms.TextBox
    Friend WithEvents pretence_CenterView As System.Windows.Forms.CheckBox
    Friend WithEvents pretence_Package As System.Windows.Forms.CheckBox
    Friend WithEvents c_pretence_PlantCode As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorPretence))
        Me.Label1 = New System.Windows.Forms.Label
        Me.c_pretence_Name = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.pretence_pretencetype_UniId = New System.Windows.Forms.ComboBox
        Me.PretenceDS = New Finance.PretenceDS
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.c_pretence_LedgerNumVAT = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.c_pretenceNumNonEU = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.c_pretence_LedgerNumEU = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.c_pretence_LedgerNumInterior = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.pretence_CenterView = New System.Windows.Forms.CheckBox
        Me.pretence_Package = New System.Windows.Forms.CheckBox
        Me.c_pretence_PlantCode = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.PretenceDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.PretenceTreeView = New System.Windows.Forms.TreeView
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PretenceDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.PretenceDS.istPretence
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(352, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Megnevezés:"
        '
        'c_pretence_Name
        '
        Me.c_pretence_Name.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_pretence_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pretence_Name"))
        Me.c_pretence_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_pretence_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_pretence_Name.Location = New System.Drawing.Point(432, 8)
        Me.c_pretence_Name.MaxLength = 200
        Me.c_pretence_Name.Name = "c_pretence_Name"
        Me.c_pretence_Name.Size = New System.Drawing.Size(336, 20)
        Me.c_pretence_Name.TabIndex = 1
        Me.c_pretence_Name.Tag = "INPUT-SEARCH"
        Me.c_pretence_Name.Text = ""
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(352, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Típus:"
        '
        'pretence_pretencetype_UniId
        '
        Me.pretence_pretencetype_UniId.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.pretence_pretencetype_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "pretence_pretencetype_UniId"))
        Me.pretence_pretencetype_UniId.DataSource = Me.PretenceDS.istPretenceType
        Me.pretence_pretencetype_UniId.DisplayMember = "pretype_Name"
        Me.pretence_pretencetype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pretence_pretencetype_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.pretence_pretencetype_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.pretence_pretencetype_UniId.ItemHeight = 13
        Me.pretence_pretencetype_UniId.Location = New System.Drawing.Point(432, 32)
        Me.pretence_pretencetype_UniId.Name = "pretence_pretencetype_UniId"
        Me.pretence_pretencetype_UniId.Size = New System.Drawing.Size(336, 21)
        Me.pretence_pretencetype_UniId.TabIndex = 2
        Me.pretence_pretencetype_UniId.Tag = "INPUT"
        Me.pretence_pretencetype_UniId.ValueMember = "pretype_UniId"
        '
        'PretenceDS
        '
        Me.PretenceDS.DataSetName = "PretenceDS"
        Me.PretenceDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.c_pretence_LedgerNumVAT)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.c_pretenceNumNonEU)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.c_pretence_LedgerNumEU)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.c_pretence_LedgerNumInterior)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(352, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 129)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "CONTAINER"
        Me.GroupBox1.Text = " Főkönyvi szám"
        '
        'c_pretence_LedgerNumVAT
        '
        Me.c_pretence_LedgerNumVAT.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_pretence_LedgerNumVAT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pretence_LedgerNumVAT"))
        Me.c_pretence_LedgerNumVAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_pretence_LedgerNumVAT.Location = New System.Drawing.Point(81, 96)
        Me.c_pretence_LedgerNumVAT.MaxLength = 10
        Me.c_pretence_LedgerNumVAT.Name = "c_pretence_LedgerNumVAT"
        Me.c_pretence_LedgerNumVAT.Size = New System.Drawing.Size(327, 20)
        Me.c_pretence_LedgerNumVAT.TabIndex = 7
        Me.c_pretence_LedgerNumVAT.Tag = "INPUT"
        Me.c_pretence_LedgerNumVAT.Text = ""
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(9, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 18)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "ÁFA:"
        '
        'c_pretenceNumNonEU
        '
        Me.c_pretenceNumNonEU.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_pretenceNumNonEU.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pretence_LedgerNumNonEU"))
        Me.c_pretenceNumNonEU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_pretenceNumNonEU.Location = New System.Drawing.Point(81, 71)
        Me.c_pretenceNumNonEU.MaxLength = 10
        Me.c_pretenceNumNonEU.Name = "c_pretenceNumNonEU"
        Me.c_pretenceNumNonEU.Size = New System.Drawing.Size(327, 20)
        Me.c_pretenceNumNonEU.TabIndex = 6
        Me.c_pretenceNumNonEU.Tag = "INPUT"
        Me.c_pretenceNumNonEU.Text = ""
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(9, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 18)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "EU-n kívül:"
        '
        'c_pretence_LedgerNumEU
        '
        Me.c_pretence_LedgerNumEU.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_pretence_LedgerNumEU.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pretence_LedgerNumEU"))
        Me.c_pretence_LedgerNumEU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_pretence_LedgerNumEU.Location = New System.Drawing.Point(81, 47)
        Me.c_pretence_LedgerNumEU.MaxLength = 10
        Me.c_pretence_LedgerNumEU.Name = "c_pretence_LedgerNumEU"
        Me.c_pretence_LedgerNumEU.Size = New System.Drawing.Size(327, 20)
        Me.c_pretence_LedgerNumEU.TabIndex = 5
        Me.c_pretence_LedgerNumEU.Tag = "INPUT"
        Me.c_pretence_LedgerNumEU.Text = ""
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(9, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 18)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "EU:"
        '
        'c_pretence_LedgerNumInterior
        '
        Me.c_pretence_LedgerNumInterior.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_pretence_LedgerNumInterior.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pretence_LedgerNumInterior"))
        Me.c_pretence_LedgerNumInterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_pretence_LedgerNumInterior.Location = New System.Drawing.Point(81, 22)
        Me.c_pretence_LedgerNumInterior.MaxLength = 10
        Me.c_pretence_LedgerNumInterior.Name = "c_pretence_LedgerNumInterior"
        Me.c_pretence_LedgerNumInterior.Size = New System.Drawing.Size(327, 20)
        Me.c_pretence_LedgerNumInterior.TabIndex = 4
        Me.c_pretence_LedgerNumInterior.Tag = "INPUT"
        Me.c_pretence_LedgerNumInterior.Text = ""
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(9, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Belföldi:"
        '
        'pretence_CenterView
        '
        Me.pretence_CenterView.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "pretence_CenterView"))
        Me.pretence_CenterView.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pretence_CenterView.Location = New System.Drawing.Point(352, 224)
        Me.pretence_CenterView.Name = "pretence_CenterView"
        Me.pretence_CenterView.Size = New System.Drawing.Size(271, 24)
        Me.pretence_CenterView.TabIndex = 9
        Me.pretence_CenterView.Tag = "INPUT"
        Me.pretence_CenterView.Text = "Speciális jogosultág esetén látszik"
        '
        'pretence_Package
        '
        Me.pretence_Package.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "pretence_Package"))
        Me.pretence_Package.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pretence_Package.Location = New System.Drawing.Point(352, 248)
        Me.pretence_Package.Name = "pretence_Package"
        Me.pretence_Package.Size = New System.Drawing.Size(271, 24)
        Me.pretence_Package.TabIndex = 10
        Me.pretence_Package.Tag = "INPUT"
        Me.pretence_Package.Text = "Csomagos"
        '
        'c_pretence_PlantCode
        '
        Me.c_pretence_PlantCode.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_pretence_PlantCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "pretence_PlantCode"))
        Me.c_pretence_PlantCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_pretence_PlantCode.Location = New System.Drawing.Point(432, 192)
        Me.c_pretence_PlantCode.MaxLength = 5
        Me.c_pretence_PlantCode.Name = "c_pretence_PlantCode"
        Me.c_pretence_PlantCode.Size = New System.Drawing.Size(328, 20)
        Me.c_pretence_PlantCode.TabIndex = 8
        Me.c_pretence_PlantCode.Tag = "INPUT"
        Me.c_pretence_PlantCode.Text = ""
        '
        'Label8
        '
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(352, 195)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Üzemkód:"
        '
        'PretenceDA
        '
        Me.PretenceDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.PretenceDA.InsertCommand = Me.SqlInsertCommand1
        Me.PretenceDA.SelectCommand = Me.SqlSelectCommand1
        Me.PretenceDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istPretence", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("pretence_UniId", "pretence_UniId"), New System.Data.Common.DataColumnMapping("pretence_TechId", "pretence_TechId"), New System.Data.Common.DataColumnMapping("pretence_SysActive", "pretence_SysActive"), New System.Data.Common.DataColumnMapping("pretence_pretencetype_UniId", "pretence_pretencetype_UniId"), New System.Data.Common.DataColumnMapping("pretence_Name", "pretence_Name"), New System.Data.Common.DataColumnMapping("pretence_LedgerNumInterior", "pretence_LedgerNumInterior"), New System.Data.Common.DataColumnMapping("pretence_LedgerNumEU", "pretence_LedgerNumEU"), New System.Data.Common.DataColumnMapping("pretence_LedgerNumNonEU", "pretence_LedgerNumNonEU"), New System.Data.Common.DataColumnMapping("pretence_LedgerNumVAT", "pretence_LedgerNumVAT"), New System.Data.Common.DataColumnMapping("pretence_CenterView", "pretence_CenterView"), New System.Data.Common.DataColumnMapping("pretence_PlantCode", "pretence_PlantCode"), New System.Data.Common.DataColumnMapping("pretence_Package", "pretence_Package")})})
        Me.PretenceDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istPretenceSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_pretence_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pretence_UniId", System.Data.DataRowVersion.Original, ""))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istPretenceSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_TechId", System.Data.SqlDbType.Int, 4, "pretence_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_SysActive", System.Data.SqlDbType.Bit, 1, "pretence_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_pretencetype_UniId", System.Data.SqlDbType.Int, 4, "pretence_pretencetype_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_Name", System.Data.SqlDbType.NVarChar, 200, "pretence_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_LedgerNumInterior", System.Data.SqlDbType.NVarChar, 10, "pretence_LedgerNumInterior"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_LedgerNumEU", System.Data.SqlDbType.NVarChar, 10, "pretence_LedgerNumEU"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_LedgerNumNonEU", System.Data.SqlDbType.NVarChar, 10, "pretence_LedgerNumNonEU"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_LedgerNumVAT", System.Data.SqlDbType.NVarChar, 10, "pretence_LedgerNumVAT"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_CenterView", System.Data.SqlDbType.Bit, 1, "pretence_CenterView"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_PlantCode", System.Data.SqlDbType.NVarChar, 5, "pretence_PlantCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_Package", System.Data.SqlDbType.Bit, 1, "pretence_Package"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istPretenceSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istPretenceSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_TechId", System.Data.SqlDbType.Int, 4, "pretence_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_SysActive", System.Data.SqlDbType.Bit, 1, "pretence_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_pretencetype_UniId", System.Data.SqlDbType.Int, 4, "pretence_pretencetype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_Name", System.Data.SqlDbType.NVarChar, 200, "pretence_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_LedgerNumInterior", System.Data.SqlDbType.NVarChar, 10, "pretence_LedgerNumInterior"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_LedgerNumEU", System.Data.SqlDbType.NVarChar, 10, "pretence_LedgerNumEU"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_LedgerNumNonEU", System.Data.SqlDbType.NVarChar, 10, "pretence_LedgerNumNonEU"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_LedgerNumVAT", System.Data.SqlDbType.NVarChar, 10, "pretence_LedgerNumVAT"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_CenterView", System.Data.SqlDbType.Bit, 1, "pretence_CenterView"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_PlantCode", System.Data.SqlDbType.NVarChar, 5, "pretence_PlantCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_Package", System.Data.SqlDbType.Bit, 1, "pretence_Package"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_pretence_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "pretence_UniId", System.Data.DataRowVersion.Current, ""))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@pretence_UniId", System.Data.SqlDbType.Int, 4, "pretence_UniId"))
        '
        'PretenceTreeView
        '
        Me.PretenceTreeView.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.PretenceTreeView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PretenceTreeView.ImageIndex = -1
        Me.PretenceTreeView.Indent = 19
        Me.PretenceTreeView.ItemHeight = 16
        Me.PretenceTreeView.Location = New System.Drawing.Point(5, 4)
        Me.PretenceTreeView.Name = "PretenceTreeView"
        Me.PretenceTreeView.SelectedImageIndex = -1
        Me.PretenceTreeView.Size = New System.Drawing.Size(339, 266)
        Me.PretenceTreeView.TabIndex = 11
        Me.PretenceTreeView.Tag = "CONTROL"
        '
        'daldelorPretence
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(778, 280)
        Me.Controls.Add(Me.c_pretence_PlantCode)
        Me.Controls.Add(Me.c_pretence_Name)
        Me.Controls.Add(Me.PretenceTreeView)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.pretence_Package)
        Me.Controls.Add(Me.pretence_CenterView)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pretence_pretencetype_UniId)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorPretence"
        Me.Text = "Jogcímek"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.pretence_pretencetype_UniId, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pretence_CenterView, 0)
        Me.Controls.SetChildIndex(Me.pretence_Package, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.PretenceTreeView, 0)
        Me.Controls.SetChildIndex(Me.c_pretence_Name, 0)
        Me.Controls.SetChildIndex(Me.c_pretence_PlantCode, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PretenceDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
