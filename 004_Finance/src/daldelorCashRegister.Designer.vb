<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorCashRegister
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CashRegisterDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents CashRegisterDS As Finance.CashRegisterDS
    Friend WithEvents cashreg_Name As System.Windows.Forms.TextBox
    Friend WithEvents cashreg_center_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents cashreg_office_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents cashreg_user_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents cashreg_curr_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents cashreg_paymode_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents CashIn As System.Windows.Forms.RadioButton
    Friend WithEvents CashOut As System.Windows.Forms.RadioButton
    Friend WithEvents cashreg_Prefix As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cashreg_bankacc_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents UserView As System.Data.DataView
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cashreg_RegisterBook As System.Windows.Forms.TextBox
    Friend WithEvents cashreg_ReadOnly As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cashreg_NumberBegin As C1.Win.C1Input.C1TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorCashRegister))
        Me.Label1 = New System.Windows.Forms.Label
        Me.cashreg_Name = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cashreg_center_TechId = New System.Windows.Forms.ComboBox
        Me.CashRegisterDS = New Finance.CashRegisterDS
        Me.Label3 = New System.Windows.Forms.Label
        Me.cashreg_office_TechId = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cashreg_user_TechId = New System.Windows.Forms.ComboBox
        Me.UserView = New System.Data.DataView
        Me.Label5 = New System.Windows.Forms.Label
        Me.cashreg_curr_UniId = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cashreg_paymode_UniId = New System.Windows.Forms.ComboBox
        Me.CashIn = New System.Windows.Forms.RadioButton
        Me.CashOut = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.cashreg_Prefix = New System.Windows.Forms.TextBox
        Me.CashRegisterDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cashreg_bankacc_UniId = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cashreg_RegisterBook = New System.Windows.Forms.TextBox
        Me.cashreg_ReadOnly = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cashreg_NumberBegin = New C1.Win.C1Input.C1TextBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashRegisterDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cashreg_NumberBegin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.CashRegisterDS.istCashRegister
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Pénztár neve:"
        '
        'cashreg_Name
        '
        Me.cashreg_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashreg_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashreg_Name"))
        Me.cashreg_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.cashreg_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cashreg_Name.Location = New System.Drawing.Point(112, 8)
        Me.cashreg_Name.Name = "cashreg_Name"
        Me.cashreg_Name.Size = New System.Drawing.Size(320, 20)
        Me.cashreg_Name.TabIndex = 2
        Me.cashreg_Name.Tag = "INPUT"
        Me.cashreg_Name.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Központ:"
        '
        'cashreg_center_TechId
        '
        Me.cashreg_center_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashreg_center_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashreg_center_TechId"))
        Me.cashreg_center_TechId.DataSource = Me.CashRegisterDS.istCenter
        Me.cashreg_center_TechId.DisplayMember = "center_Name"
        Me.cashreg_center_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cashreg_center_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cashreg_center_TechId.Location = New System.Drawing.Point(112, 32)
        Me.cashreg_center_TechId.Name = "cashreg_center_TechId"
        Me.cashreg_center_TechId.Size = New System.Drawing.Size(320, 21)
        Me.cashreg_center_TechId.TabIndex = 4
        Me.cashreg_center_TechId.Tag = "INPUT"
        Me.cashreg_center_TechId.ValueMember = "center_TechId"
        '
        'CashRegisterDS
        '
        Me.CashRegisterDS.DataSetName = "CashRegisterDS"
        Me.CashRegisterDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Iroda:"
        '
        'cashreg_office_TechId
        '
        Me.cashreg_office_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashreg_office_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashreg_office_TechId"))
        Me.cashreg_office_TechId.DataSource = Me.CashRegisterDS.istOffice
        Me.cashreg_office_TechId.DisplayMember = "office_Name"
        Me.cashreg_office_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cashreg_office_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cashreg_office_TechId.Location = New System.Drawing.Point(112, 56)
        Me.cashreg_office_TechId.Name = "cashreg_office_TechId"
        Me.cashreg_office_TechId.Size = New System.Drawing.Size(320, 21)
        Me.cashreg_office_TechId.TabIndex = 6
        Me.cashreg_office_TechId.Tag = "INPUT"
        Me.cashreg_office_TechId.ValueMember = "office_TechId"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Felhasználó:"
        '
        'cashreg_user_TechId
        '
        Me.cashreg_user_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashreg_user_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashreg_user_TechId"))
        Me.cashreg_user_TechId.DataSource = Me.UserView
        Me.cashreg_user_TechId.DisplayMember = "user_Name"
        Me.cashreg_user_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cashreg_user_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cashreg_user_TechId.Location = New System.Drawing.Point(112, 80)
        Me.cashreg_user_TechId.Name = "cashreg_user_TechId"
        Me.cashreg_user_TechId.Size = New System.Drawing.Size(320, 21)
        Me.cashreg_user_TechId.TabIndex = 8
        Me.cashreg_user_TechId.Tag = "INPUT"
        Me.cashreg_user_TechId.ValueMember = "user_TechId"
        '
        'UserView
        '
        Me.UserView.Table = Me.CashRegisterDS.istUser
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Valutanem:"
        '
        'cashreg_curr_UniId
        '
        Me.cashreg_curr_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashreg_curr_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashreg_curr_UniId"))
        Me.cashreg_curr_UniId.DataSource = Me.CashRegisterDS.istCurrency
        Me.cashreg_curr_UniId.DisplayMember = "curr_Name"
        Me.cashreg_curr_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cashreg_curr_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.cashreg_curr_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.cashreg_curr_UniId.Location = New System.Drawing.Point(112, 104)
        Me.cashreg_curr_UniId.Name = "cashreg_curr_UniId"
        Me.cashreg_curr_UniId.Size = New System.Drawing.Size(64, 21)
        Me.cashreg_curr_UniId.TabIndex = 10
        Me.cashreg_curr_UniId.Tag = "INPUT"
        Me.cashreg_curr_UniId.ValueMember = "curr_UniId"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(192, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Típus:"
        '
        'cashreg_paymode_UniId
        '
        Me.cashreg_paymode_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashreg_paymode_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashreg_cashregtype_UniId"))
        Me.cashreg_paymode_UniId.DataSource = Me.CashRegisterDS.istPaymentMode
        Me.cashreg_paymode_UniId.DisplayMember = "paymode_NameHun"
        Me.cashreg_paymode_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cashreg_paymode_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cashreg_paymode_UniId.Location = New System.Drawing.Point(248, 104)
        Me.cashreg_paymode_UniId.Name = "cashreg_paymode_UniId"
        Me.cashreg_paymode_UniId.Size = New System.Drawing.Size(184, 21)
        Me.cashreg_paymode_UniId.TabIndex = 12
        Me.cashreg_paymode_UniId.Tag = "INPUT"
        Me.cashreg_paymode_UniId.ValueMember = "paymode_UniId"
        '
        'CashIn
        '
        Me.CashIn.Location = New System.Drawing.Point(112, 160)
        Me.CashIn.Name = "CashIn"
        Me.CashIn.Size = New System.Drawing.Size(104, 16)
        Me.CashIn.TabIndex = 13
        Me.CashIn.Tag = "INPUT"
        Me.CashIn.Text = "Bevétel"
        Me.CashIn.Visible = False
        '
        'CashOut
        '
        Me.CashOut.Location = New System.Drawing.Point(216, 160)
        Me.CashOut.Name = "CashOut"
        Me.CashOut.Size = New System.Drawing.Size(104, 16)
        Me.CashOut.TabIndex = 14
        Me.CashOut.Tag = "INPUT"
        Me.CashOut.Text = "Kiadás"
        Me.CashOut.Visible = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Pénztárkód:"
        '
        'cashreg_Prefix
        '
        Me.cashreg_Prefix.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashreg_Prefix.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashreg_Prefix"))
        Me.cashreg_Prefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cashreg_Prefix.Location = New System.Drawing.Point(112, 184)
        Me.cashreg_Prefix.Name = "cashreg_Prefix"
        Me.cashreg_Prefix.Size = New System.Drawing.Size(144, 20)
        Me.cashreg_Prefix.TabIndex = 16
        Me.cashreg_Prefix.Tag = "INPUT"
        Me.cashreg_Prefix.Text = ""
        '
        'CashRegisterDA
        '
        Me.CashRegisterDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.CashRegisterDA.InsertCommand = Me.SqlInsertCommand1
        Me.CashRegisterDA.SelectCommand = Me.SqlSelectCommand1
        Me.CashRegisterDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istCashRegister", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("cashreg_UniId", "cashreg_UniId"), New System.Data.Common.DataColumnMapping("cashreg_SysActive", "cashreg_SysActive"), New System.Data.Common.DataColumnMapping("cashreg_center_TechId", "cashreg_center_TechId"), New System.Data.Common.DataColumnMapping("cashreg_office_TechId", "cashreg_office_TechId"), New System.Data.Common.DataColumnMapping("cashreg_user_TechId", "cashreg_user_TechId"), New System.Data.Common.DataColumnMapping("cashreg_curr_UniId", "cashreg_curr_UniId"), New System.Data.Common.DataColumnMapping("cashreg_cashregtype_UniId", "cashreg_cashregtype_UniId"), New System.Data.Common.DataColumnMapping("cashreg_Name", "cashreg_Name"), New System.Data.Common.DataColumnMapping("cashreg_InOut", "cashreg_InOut"), New System.Data.Common.DataColumnMapping("cashreg_Prefix", "cashreg_Prefix")})})
        Me.CashRegisterDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istCashRegisterSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cashreg_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cashreg_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istCashRegisterSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_SysActive", System.Data.SqlDbType.Bit, 1, "cashreg_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_center_TechId", System.Data.SqlDbType.Int, 4, "cashreg_center_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_office_TechId", System.Data.SqlDbType.Int, 4, "cashreg_office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_user_TechId", System.Data.SqlDbType.Int, 4, "cashreg_user_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_curr_UniId", System.Data.SqlDbType.Int, 4, "cashreg_curr_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_cashregtype_UniId", System.Data.SqlDbType.Int, 4, "cashreg_cashregtype_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Name", System.Data.SqlDbType.NVarChar, 50, "cashreg_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_InOut", System.Data.SqlDbType.Bit, 1, "cashreg_InOut"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Prefix", System.Data.SqlDbType.NVarChar, 10, "cashreg_Prefix"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_BookKeeping", System.Data.SqlDbType.Bit, 1, "cashreg_BookKeeping"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_T", System.Data.SqlDbType.Bit, 1, "cashreg_T"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_K", System.Data.SqlDbType.Bit, 1, "cashreg_K"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Number_T", System.Data.SqlDbType.NVarChar, 20, "cashreg_Number_T"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Number_K", System.Data.SqlDbType.NVarChar, 20, "cashreg_Number_K"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_bankacc_UniId", System.Data.SqlDbType.Int, 4, "cashreg_bankacc_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_RegisterBook", System.Data.SqlDbType.NVarChar, 4, "cashreg_RegisterBook"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_ReadOnly", System.Data.SqlDbType.Bit, 1, "cashreg_ReadOnly"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_NumberBegin", System.Data.SqlDbType.Int, 4, "cashreg_NumberBegin"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istCashRegisterSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istCashRegisterSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_SysActive", System.Data.SqlDbType.Bit, 1, "cashreg_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_center_TechId", System.Data.SqlDbType.Int, 4, "cashreg_center_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_office_TechId", System.Data.SqlDbType.Int, 4, "cashreg_office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_user_TechId", System.Data.SqlDbType.Int, 4, "cashreg_user_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_curr_UniId", System.Data.SqlDbType.Int, 4, "cashreg_curr_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_cashregtype_UniId", System.Data.SqlDbType.Int, 4, "cashreg_cashregtype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Name", System.Data.SqlDbType.NVarChar, 50, "cashreg_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_InOut", System.Data.SqlDbType.Bit, 1, "cashreg_InOut"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Prefix", System.Data.SqlDbType.NVarChar, 10, "cashreg_Prefix"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cashreg_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cashreg_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_UniId", System.Data.SqlDbType.Int, 4, "cashreg_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_T", System.Data.SqlDbType.Bit, 1, "cashreg_T"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_K", System.Data.SqlDbType.Bit, 1, "cashreg_K"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Number_T", System.Data.SqlDbType.NVarChar, 20, "cashreg_Number_T"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Number_K", System.Data.SqlDbType.NVarChar, 20, "cashreg_Number_K"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_BookKeeping", System.Data.SqlDbType.Bit, 1, "cashreg_BookKeeping"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_bankacc_UniId", System.Data.SqlDbType.Int, 4, "cashreg_bankacc_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_RegisterBook", System.Data.SqlDbType.NVarChar, 4, "cashreg_RegisterBook"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_ReadOnly", System.Data.SqlDbType.Bit, 1, "cashreg_ReadOnly"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_NumberBegin", System.Data.SqlDbType.Int, 4, "cashreg_NumberBegin"))
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "cashreg_BookKeeping"))
        Me.CheckBox1.Location = New System.Drawing.Point(112, 248)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox1.TabIndex = 17
        Me.CheckBox1.Tag = "INPUT"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(128, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 16)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Feladás könyvelésnek"
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "cashreg_T"))
        Me.CheckBox2.Location = New System.Drawing.Point(112, 272)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox2.TabIndex = 19
        Me.CheckBox2.Tag = "INPUT"
        '
        'CheckBox3
        '
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "cashreg_K"))
        Me.CheckBox3.Location = New System.Drawing.Point(112, 296)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox3.TabIndex = 20
        Me.CheckBox3.Tag = "INPUT"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashreg_Number_T"))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(128, 272)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(144, 20)
        Me.TextBox1.TabIndex = 21
        Me.TextBox1.Tag = "INPUT"
        Me.TextBox1.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashreg_Number_K"))
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(128, 296)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(144, 20)
        Me.TextBox2.TabIndex = 22
        Me.TextBox2.Tag = "INPUT"
        Me.TextBox2.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 16)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Főkönyvi szám T:"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 296)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 16)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Főkönyvi szám K:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 232)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 8)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 131)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 16)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Bankszámla:"
        '
        'cashreg_bankacc_UniId
        '
        Me.cashreg_bankacc_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashreg_bankacc_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashreg_bankacc_UniId"))
        Me.cashreg_bankacc_UniId.DataSource = Me.CashRegisterDS.istBankAccount
        Me.cashreg_bankacc_UniId.DisplayMember = "Name"
        Me.cashreg_bankacc_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cashreg_bankacc_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cashreg_bankacc_UniId.Location = New System.Drawing.Point(112, 128)
        Me.cashreg_bankacc_UniId.Name = "cashreg_bankacc_UniId"
        Me.cashreg_bankacc_UniId.Size = New System.Drawing.Size(320, 21)
        Me.cashreg_bankacc_UniId.TabIndex = 27
        Me.cashreg_bankacc_UniId.Tag = "INPUT"
        Me.cashreg_bankacc_UniId.ValueMember = "bankacc_UniId"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(280, 187)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 16)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Iktatókönyv:"
        '
        'cashreg_RegisterBook
        '
        Me.cashreg_RegisterBook.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashreg_RegisterBook.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashreg_RegisterBook"))
        Me.cashreg_RegisterBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cashreg_RegisterBook.Location = New System.Drawing.Point(368, 184)
        Me.cashreg_RegisterBook.MaxLength = 4
        Me.cashreg_RegisterBook.Name = "cashreg_RegisterBook"
        Me.cashreg_RegisterBook.Size = New System.Drawing.Size(56, 20)
        Me.cashreg_RegisterBook.TabIndex = 29
        Me.cashreg_RegisterBook.Tag = "INPUT"
        Me.cashreg_RegisterBook.Text = ""
        '
        'cashreg_ReadOnly
        '
        Me.cashreg_ReadOnly.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "cashreg_ReadOnly"))
        Me.cashreg_ReadOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cashreg_ReadOnly.ForeColor = System.Drawing.Color.Red
        Me.cashreg_ReadOnly.Location = New System.Drawing.Point(320, 208)
        Me.cashreg_ReadOnly.Name = "cashreg_ReadOnly"
        Me.cashreg_ReadOnly.Size = New System.Drawing.Size(112, 16)
        Me.cashreg_ReadOnly.TabIndex = 30
        Me.cashreg_ReadOnly.Tag = "INPUT"
        Me.cashreg_ReadOnly.Text = "Csak olvasható"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 211)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 16)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Kezdő sorszám:"
        '
        'cashreg_NumberBegin
        '
        Me.cashreg_NumberBegin.BackColor = System.Drawing.Color.LightYellow
        Me.cashreg_NumberBegin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashreg_NumberBegin"))
        Me.cashreg_NumberBegin.DataType = GetType(Integer)
        Me.cashreg_NumberBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cashreg_NumberBegin.FormatType = C1.Win.C1Input.FormatTypeEnum.Integer
        Me.cashreg_NumberBegin.Location = New System.Drawing.Point(112, 208)
        Me.cashreg_NumberBegin.Name = "cashreg_NumberBegin"
        Me.cashreg_NumberBegin.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.cashreg_NumberBegin.Size = New System.Drawing.Size(80, 19)
        Me.cashreg_NumberBegin.TabIndex = 330
        Me.cashreg_NumberBegin.Tag = "INPUT"
        Me.cashreg_NumberBegin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'daldelorCashRegister
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(442, 327)
        Me.Controls.Add(Me.cashreg_NumberBegin)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cashreg_ReadOnly)
        Me.Controls.Add(Me.cashreg_RegisterBook)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cashreg_bankacc_UniId)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.cashreg_Prefix)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CashOut)
        Me.Controls.Add(Me.CashIn)
        Me.Controls.Add(Me.cashreg_paymode_UniId)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cashreg_curr_UniId)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cashreg_user_TechId)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cashreg_office_TechId)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cashreg_center_TechId)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cashreg_Name)
        Me.Controls.Add(Me.Label1)
        Me.Name = "daldelorCashRegister"
        Me.Text = "Pénztárak"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cashreg_Name, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.cashreg_center_TechId, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.cashreg_office_TechId, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.cashreg_user_TechId, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.cashreg_curr_UniId, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.cashreg_paymode_UniId, 0)
        Me.Controls.SetChildIndex(Me.CashIn, 0)
        Me.Controls.SetChildIndex(Me.CashOut, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.cashreg_Prefix, 0)
        Me.Controls.SetChildIndex(Me.CheckBox1, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.CheckBox2, 0)
        Me.Controls.SetChildIndex(Me.CheckBox3, 0)
        Me.Controls.SetChildIndex(Me.TextBox1, 0)
        Me.Controls.SetChildIndex(Me.TextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.cashreg_bankacc_UniId, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.cashreg_RegisterBook, 0)
        Me.Controls.SetChildIndex(Me.cashreg_ReadOnly, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.cashreg_NumberBegin, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashRegisterDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cashreg_NumberBegin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
