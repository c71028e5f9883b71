<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorOffice
    Inherits CaltaVik.DataForm

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents c_office_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents c_office_Address As System.Windows.Forms.TextBox
    Friend WithEvents c_office_City As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents c_office_PostCode As System.Windows.Forms.TextBox
    Friend WithEvents c_office_Fax As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents c_office_Telephone As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents c_office_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents c_office_Contact As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents c_office_NUCode As System.Windows.Forms.TextBox
    Friend WithEvents c_office_IATA As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents office_Active As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents n_office_center_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents OfficeSDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents OfficeDS As OfficeDS
    Friend WithEvents n_office_QUALARA_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TravelAgencyBTN As System.Windows.Forms.Button
    Friend WithEvents objAvailDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents c_office_PCC As System.Windows.Forms.TextBox
    Friend WithEvents b_office_FilterFlightTickets As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents n_office_DefaultDiscountPercent As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents n_office_DiscountModifiable As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents n_office_TechId As System.Windows.Forms.TextBox
    Friend WithEvents office_BookkeepingCode As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents office_CanCancellationInsurance As System.Windows.Forms.CheckBox
    Friend WithEvents office_CanInsuranceFromReservation As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents office_AtlasCode As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents office_NorrivikCode As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorOffice))
        Me.c_office_Name = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.c_office_Address = New System.Windows.Forms.TextBox
        Me.c_office_City = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.c_office_PostCode = New System.Windows.Forms.TextBox
        Me.c_office_Fax = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.c_office_Telephone = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.c_office_Email = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.c_office_Contact = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.c_office_NUCode = New System.Windows.Forms.TextBox
        Me.c_office_IATA = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.office_Active = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.n_office_center_TechId = New System.Windows.Forms.ComboBox
        Me.OfficeDS = New OfficeDS
        Me.OfficeSDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.n_office_QUALARA_UniId = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TravelAgencyBTN = New System.Windows.Forms.Button
        Me.objAvailDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.Label7 = New System.Windows.Forms.Label
        Me.c_office_PCC = New System.Windows.Forms.TextBox
        Me.b_office_FilterFlightTickets = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.n_office_DefaultDiscountPercent = New C1.Win.C1Input.C1NumericEdit
        Me.n_office_DiscountModifiable = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.n_office_TechId = New System.Windows.Forms.TextBox
        Me.office_BookkeepingCode = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.office_NorrivikCode = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.office_AtlasCode = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.office_CanCancellationInsurance = New System.Windows.Forms.CheckBox
        Me.office_CanInsuranceFromReservation = New System.Windows.Forms.CheckBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfficeDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.n_office_DefaultDiscountPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.OfficeDS.istOffice
        '
        'c_office_Name
        '
        Me.c_office_Name.BackColor = System.Drawing.Color.LightYellow
        Me.c_office_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_Name"))
        Me.c_office_Name.Enabled = False
        Me.ErrorProvider.SetError(Me.c_office_Name, "jjj")
        Me.c_office_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_office_Name.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.c_office_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_office_Name.Location = New System.Drawing.Point(80, 8)
        Me.c_office_Name.MaxLength = 200
        Me.c_office_Name.Name = "c_office_Name"
        Me.c_office_Name.Size = New System.Drawing.Size(352, 20)
        Me.c_office_Name.TabIndex = 0
        Me.c_office_Name.Tag = "SEARCH"
        Me.c_office_Name.Text = "c_office_Name"
        '
        'Label9
        '
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(8, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 16)
        Me.Label9.TabIndex = 265
        Me.Label9.Text = "Név:"
        '
        'c_office_Address
        '
        Me.c_office_Address.BackColor = System.Drawing.Color.LightYellow
        Me.c_office_Address.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_Address"))
        Me.c_office_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_office_Address.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_office_Address.Location = New System.Drawing.Point(80, 80)
        Me.c_office_Address.MaxLength = 200
        Me.c_office_Address.Name = "c_office_Address"
        Me.c_office_Address.Size = New System.Drawing.Size(216, 20)
        Me.c_office_Address.TabIndex = 5
        Me.c_office_Address.Tag = "INPUT"
        Me.c_office_Address.Text = "c_office_Address"
        '
        'c_office_City
        '
        Me.c_office_City.BackColor = System.Drawing.Color.LightYellow
        Me.c_office_City.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_City"))
        Me.c_office_City.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_office_City.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_office_City.Location = New System.Drawing.Point(128, 56)
        Me.c_office_City.MaxLength = 50
        Me.c_office_City.Name = "c_office_City"
        Me.c_office_City.Size = New System.Drawing.Size(168, 20)
        Me.c_office_City.TabIndex = 4
        Me.c_office_City.Tag = "INPUT"
        Me.c_office_City.Text = "c_office_City"
        '
        'Label23
        '
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(8, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 16)
        Me.Label23.TabIndex = 269
        Me.Label23.Text = "Cím:"
        '
        'c_office_PostCode
        '
        Me.c_office_PostCode.BackColor = System.Drawing.Color.LightYellow
        Me.c_office_PostCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_PostCode"))
        Me.c_office_PostCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_office_PostCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_office_PostCode.Location = New System.Drawing.Point(80, 56)
        Me.c_office_PostCode.MaxLength = 5
        Me.c_office_PostCode.Name = "c_office_PostCode"
        Me.c_office_PostCode.Size = New System.Drawing.Size(48, 20)
        Me.c_office_PostCode.TabIndex = 3
        Me.c_office_PostCode.Tag = "INPUT"
        Me.c_office_PostCode.Text = "c_office_PostCode"
        '
        'c_office_Fax
        '
        Me.c_office_Fax.BackColor = System.Drawing.Color.LightYellow
        Me.c_office_Fax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_Fax"))
        Me.c_office_Fax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_office_Fax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_office_Fax.Location = New System.Drawing.Point(80, 136)
        Me.c_office_Fax.MaxLength = 30
        Me.c_office_Fax.Name = "c_office_Fax"
        Me.c_office_Fax.Size = New System.Drawing.Size(216, 20)
        Me.c_office_Fax.TabIndex = 7
        Me.c_office_Fax.Tag = "INPUT"
        Me.c_office_Fax.Text = "c_office_Fax"
        '
        'Label61
        '
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(8, 139)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(136, 16)
        Me.Label61.TabIndex = 273
        Me.Label61.Text = "Fax:"
        '
        'c_office_Telephone
        '
        Me.c_office_Telephone.BackColor = System.Drawing.Color.LightYellow
        Me.c_office_Telephone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_Telephone"))
        Me.c_office_Telephone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_office_Telephone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_office_Telephone.Location = New System.Drawing.Point(80, 112)
        Me.c_office_Telephone.MaxLength = 30
        Me.c_office_Telephone.Name = "c_office_Telephone"
        Me.c_office_Telephone.Size = New System.Drawing.Size(216, 20)
        Me.c_office_Telephone.TabIndex = 6
        Me.c_office_Telephone.Tag = "INPUT"
        Me.c_office_Telephone.Text = "c_office_Telephone"
        '
        'Label62
        '
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(8, 115)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(104, 16)
        Me.Label62.TabIndex = 272
        Me.Label62.Text = "Telefon:"
        '
        'c_office_Email
        '
        Me.c_office_Email.BackColor = System.Drawing.Color.LightYellow
        Me.c_office_Email.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_Email"))
        Me.c_office_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_office_Email.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_office_Email.Location = New System.Drawing.Point(80, 160)
        Me.c_office_Email.MaxLength = 100
        Me.c_office_Email.Name = "c_office_Email"
        Me.c_office_Email.Size = New System.Drawing.Size(216, 20)
        Me.c_office_Email.TabIndex = 8
        Me.c_office_Email.Tag = "INPUT"
        Me.c_office_Email.Text = "c_office_Email"
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 163)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 16)
        Me.Label1.TabIndex = 275
        Me.Label1.Text = "E-mail:"
        '
        'c_office_Contact
        '
        Me.c_office_Contact.BackColor = System.Drawing.Color.LightYellow
        Me.c_office_Contact.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_Contact"))
        Me.c_office_Contact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_office_Contact.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_office_Contact.Location = New System.Drawing.Point(80, 192)
        Me.c_office_Contact.MaxLength = 100
        Me.c_office_Contact.Name = "c_office_Contact"
        Me.c_office_Contact.Size = New System.Drawing.Size(216, 20)
        Me.c_office_Contact.TabIndex = 9
        Me.c_office_Contact.Tag = "INPUT"
        Me.c_office_Contact.Text = "c_office_Contact"
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 195)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 277
        Me.Label2.Text = "Kontakt:"
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 278
        Me.Label3.Text = "NU kód:"
        '
        'c_office_NUCode
        '
        Me.c_office_NUCode.BackColor = System.Drawing.Color.LightYellow
        Me.c_office_NUCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_NUCode"))
        Me.c_office_NUCode.Enabled = False
        Me.c_office_NUCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_office_NUCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_office_NUCode.Location = New System.Drawing.Point(88, 40)
        Me.c_office_NUCode.MaxLength = 5
        Me.c_office_NUCode.Name = "c_office_NUCode"
        Me.c_office_NUCode.Size = New System.Drawing.Size(104, 20)
        Me.c_office_NUCode.TabIndex = 12
        Me.c_office_NUCode.Tag = ""
        Me.c_office_NUCode.Text = "c_office_NUCode"
        '
        'c_office_IATA
        '
        Me.c_office_IATA.BackColor = System.Drawing.Color.LightYellow
        Me.c_office_IATA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_IATA"))
        Me.c_office_IATA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_office_IATA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_office_IATA.Location = New System.Drawing.Point(88, 64)
        Me.c_office_IATA.MaxLength = 10
        Me.c_office_IATA.Name = "c_office_IATA"
        Me.c_office_IATA.Size = New System.Drawing.Size(104, 20)
        Me.c_office_IATA.TabIndex = 13
        Me.c_office_IATA.Tag = "INPUT"
        Me.c_office_IATA.Text = "c_office_IATA"
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 281
        Me.Label4.Text = "IATA kód:"
        '
        'office_Active
        '
        Me.office_Active.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "office_Active"))
        Me.office_Active.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.office_Active.ForeColor = System.Drawing.Color.Red
        Me.office_Active.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.office_Active.Location = New System.Drawing.Point(16, 80)
        Me.office_Active.Name = "office_Active"
        Me.office_Active.Size = New System.Drawing.Size(64, 24)
        Me.office_Active.TabIndex = 14
        Me.office_Active.Tag = "INPUT"
        Me.office_Active.Text = "Aktív"
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 283
        Me.Label5.Text = "Központ:"
        '
        'n_office_center_TechId
        '
        Me.n_office_center_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.n_office_center_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "office_center_TechId"))
        Me.n_office_center_TechId.DataSource = Me.OfficeDS.istCenter
        Me.n_office_center_TechId.DisplayMember = "center_Name"
        Me.n_office_center_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_office_center_TechId.Enabled = False
        Me.ErrorProvider.SetError(Me.n_office_center_TechId, "jjj")
        Me.n_office_center_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_office_center_TechId.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ErrorProvider.SetIconAlignment(Me.n_office_center_TechId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_office_center_TechId.ItemHeight = 13
        Me.n_office_center_TechId.Location = New System.Drawing.Point(80, 32)
        Me.n_office_center_TechId.Name = "n_office_center_TechId"
        Me.n_office_center_TechId.Size = New System.Drawing.Size(424, 21)
        Me.n_office_center_TechId.TabIndex = 2
        Me.n_office_center_TechId.Tag = ""
        Me.n_office_center_TechId.ValueMember = "center_TechId"
        '
        'OfficeDS
        '
        Me.OfficeDS.DataSetName = "OfficeDS"
        Me.OfficeDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'OfficeSDA
        '
        Me.OfficeSDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.OfficeSDA.InsertCommand = Me.SqlInsertCommand1
        Me.OfficeSDA.SelectCommand = Me.SqlSelectCommand1
        Me.OfficeSDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istOffice", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("office_UniId", "office_UniId"), New System.Data.Common.DataColumnMapping("office_TechId", "office_TechId"), New System.Data.Common.DataColumnMapping("office_SysActive", "office_SysActive"), New System.Data.Common.DataColumnMapping("office_center_TechId", "office_center_TechId"), New System.Data.Common.DataColumnMapping("office_Name", "office_Name"), New System.Data.Common.DataColumnMapping("office_PostCode", "office_PostCode"), New System.Data.Common.DataColumnMapping("office_City", "office_City"), New System.Data.Common.DataColumnMapping("office_Address", "office_Address"), New System.Data.Common.DataColumnMapping("office_Telephone", "office_Telephone"), New System.Data.Common.DataColumnMapping("office_Fax", "office_Fax"), New System.Data.Common.DataColumnMapping("office_Email", "office_Email"), New System.Data.Common.DataColumnMapping("office_Contact", "office_Contact"), New System.Data.Common.DataColumnMapping("office_NUCode", "office_NUCode"), New System.Data.Common.DataColumnMapping("office_IATA", "office_IATA"), New System.Data.Common.DataColumnMapping("office_Active", "office_Active"), New System.Data.Common.DataColumnMapping("office_Galileo", "office_Galileo"), New System.Data.Common.DataColumnMapping("office_Amadeus", "office_Amadeus"), New System.Data.Common.DataColumnMapping("office_Worldspan", "office_Worldspan")})})
        Me.OfficeSDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istOfficeSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_office_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "office_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istOfficeSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_TechId", System.Data.SqlDbType.Int, 4, "office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SysActive", System.Data.SqlDbType.Bit, 1, "office_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_center_TechId", System.Data.SqlDbType.Int, 4, "office_center_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Name", System.Data.SqlDbType.VarChar, 50, "office_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_PostCode", System.Data.SqlDbType.VarChar, 5, "office_PostCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_City", System.Data.SqlDbType.VarChar, 50, "office_City"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Address", System.Data.SqlDbType.VarChar, 200, "office_Address"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Telephone", System.Data.SqlDbType.VarChar, 30, "office_Telephone"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Fax", System.Data.SqlDbType.VarChar, 30, "office_Fax"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Email", System.Data.SqlDbType.VarChar, 100, "office_Email"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Contact", System.Data.SqlDbType.VarChar, 100, "office_Contact"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_NUCode", System.Data.SqlDbType.VarChar, 5, "office_NUCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_IATA", System.Data.SqlDbType.VarChar, 10, "office_IATA"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Active", System.Data.SqlDbType.Bit, 1, "office_Active"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_QUALARA_UniId", System.Data.SqlDbType.Int, 4, "office_QUALARA_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_trag_UniId", System.Data.SqlDbType.Int, 4, "office_trag_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_PCC", System.Data.SqlDbType.VarChar, 10, "office_PCC"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_FilterFlightTickets", System.Data.SqlDbType.Bit, 1, "office_FilterFlightTickets"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_DefaultDiscountPercent", System.Data.SqlDbType.Int, 4, "office_DefaultDiscountPercent"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_DiscountModifiable", System.Data.SqlDbType.Bit, 1, "office_DiscountModifiable"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpHost", System.Data.SqlDbType.VarChar, 50, "office_SmtpHost"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpPort", System.Data.SqlDbType.Int, 4, "office_SmtpPort"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpLogin", System.Data.SqlDbType.VarChar, 50, "office_SmtpLogin"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpPassword", System.Data.SqlDbType.VarChar, 50, "office_SmtpPassword"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpSubject", System.Data.SqlDbType.VarChar, 200, "office_SmtpSubject"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpTo", System.Data.SqlDbType.VarChar, 100, "office_SmtpTo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_DefaultPrinterName", System.Data.SqlDbType.VarChar, 100, "office_DefaultPrinterName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_DefaultPrinterTray", System.Data.SqlDbType.VarChar, 100, "office_DefaultPrinterTray"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_BookkeepingCode", System.Data.SqlDbType.VarChar, 5, "office_BookkeepingCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_CanInsuranceFromReservation", System.Data.SqlDbType.Bit, 1, "office_CanInsuranceFromReservation"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_CanCancellationInsurance", System.Data.SqlDbType.Bit, 1, "office_CanCancellationInsurance"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_AtlasCode", System.Data.SqlDbType.VarChar, 20, "office_AtlasCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_NorrivikCode", System.Data.SqlDbType.VarChar, 5, "office_NorrivikCode"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istOfficeSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istOfficeSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_TechId", System.Data.SqlDbType.Int, 4, "office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SysActive", System.Data.SqlDbType.Bit, 1, "office_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_center_TechId", System.Data.SqlDbType.Int, 4, "office_center_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Name", System.Data.SqlDbType.VarChar, 50, "office_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_PostCode", System.Data.SqlDbType.VarChar, 5, "office_PostCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_City", System.Data.SqlDbType.VarChar, 50, "office_City"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Address", System.Data.SqlDbType.VarChar, 200, "office_Address"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Telephone", System.Data.SqlDbType.VarChar, 30, "office_Telephone"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Fax", System.Data.SqlDbType.VarChar, 30, "office_Fax"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Email", System.Data.SqlDbType.VarChar, 100, "office_Email"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Contact", System.Data.SqlDbType.VarChar, 100, "office_Contact"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_NUCode", System.Data.SqlDbType.VarChar, 5, "office_NUCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_IATA", System.Data.SqlDbType.VarChar, 10, "office_IATA"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_Active", System.Data.SqlDbType.Bit, 1, "office_Active"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_QUALARA_UniId", System.Data.SqlDbType.Int, 4, "office_QUALARA_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_trag_UniId", System.Data.SqlDbType.Int, 4, "office_trag_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_office_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "office_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_UniId", System.Data.SqlDbType.Int, 4, "office_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_PCC", System.Data.SqlDbType.VarChar, 10, "office_PCC"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_FilterFlightTickets", System.Data.SqlDbType.Bit, 1, "office_FilterFlightTickets"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_DefaultDiscountPercent", System.Data.SqlDbType.Int, 4, "office_DefaultDiscountPercent"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_DiscountModifiable", System.Data.SqlDbType.Bit, 1, "office_DiscountModifiable"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpHost", System.Data.SqlDbType.VarChar, 50, "office_SmtpHost"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpPort", System.Data.SqlDbType.Int, 4, "office_SmtpPort"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpLogin", System.Data.SqlDbType.VarChar, 50, "office_SmtpLogin"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpPassword", System.Data.SqlDbType.VarChar, 50, "office_SmtpPassword"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpSubject", System.Data.SqlDbType.VarChar, 200, "office_SmtpSubject"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_SmtpTo", System.Data.SqlDbType.VarChar, 100, "office_SmtpTo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_DefaultPrinterName", System.Data.SqlDbType.VarChar, 100, "office_DefaultPrinterName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_DefaultPrinterTray", System.Data.SqlDbType.VarChar, 100, "office_DefaultPrinterTray"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_BookkeepingCode", System.Data.SqlDbType.VarChar, 5, "office_BookkeepingCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_CanInsuranceFromReservation", System.Data.SqlDbType.Bit, 1, "office_CanInsuranceFromReservation"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_CanCancellationInsurance", System.Data.SqlDbType.Bit, 1, "office_CanCancellationInsurance"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_AtlasCode", System.Data.SqlDbType.VarChar, 20, "office_AtlasCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_NorrivikCode", System.Data.SqlDbType.VarChar, 5, "office_NorrivikCode"))
        '
        'n_office_QUALARA_UniId
        '
        Me.n_office_QUALARA_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.n_office_QUALARA_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "office_QUALARA_UniId"))
        Me.n_office_QUALARA_UniId.DataSource = Me.OfficeDS.istQUALARA
        Me.n_office_QUALARA_UniId.DisplayMember = "qualara_Name"
        Me.n_office_QUALARA_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_office_QUALARA_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_office_QUALARA_UniId.ItemHeight = 13
        Me.n_office_QUALARA_UniId.Location = New System.Drawing.Point(80, 216)
        Me.n_office_QUALARA_UniId.Name = "n_office_QUALARA_UniId"
        Me.n_office_QUALARA_UniId.Size = New System.Drawing.Size(216, 21)
        Me.n_office_QUALARA_UniId.TabIndex = 10
        Me.n_office_QUALARA_UniId.Tag = "INPUT"
        Me.n_office_QUALARA_UniId.ValueMember = "qualara_UniId"
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(8, 219)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 285
        Me.Label6.Text = "QUALARA:"
        '
        'TravelAgencyBTN
        '
        Me.TravelAgencyBTN.Enabled = False
        Me.TravelAgencyBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TravelAgencyBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TravelAgencyBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TravelAgencyBTN.Location = New System.Drawing.Point(432, 8)
        Me.TravelAgencyBTN.Name = "TravelAgencyBTN"
        Me.TravelAgencyBTN.Size = New System.Drawing.Size(72, 20)
        Me.TravelAgencyBTN.TabIndex = 1
        Me.TravelAgencyBTN.Tag = ""
        Me.TravelAgencyBTN.Text = "Importálás"
        '
        'objAvailDA
        '
        Me.objAvailDA.SelectCommand = Me.SqlSelectCommand2
        Me.objAvailDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "objAvailSP_Select", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("avail_UniId", "avail_UniId"), New System.Data.Common.DataColumnMapping("avail_AvailType", "avail_AvailType"), New System.Data.Common.DataColumnMapping("avail_ForeignTable", "avail_ForeignTable"), New System.Data.Common.DataColumnMapping("avail_ForeignId", "avail_ForeignId"), New System.Data.Common.DataColumnMapping("avail_PostCode", "avail_PostCode"), New System.Data.Common.DataColumnMapping("avail_City", "avail_City"), New System.Data.Common.DataColumnMapping("avail_Address", "avail_Address"), New System.Data.Common.DataColumnMapping("avail_Country", "avail_Country"), New System.Data.Common.DataColumnMapping("avail_Prefix", "avail_Prefix"), New System.Data.Common.DataColumnMapping("avail_Number", "avail_Number"), New System.Data.Common.DataColumnMapping("avail_Internet", "avail_Internet"), New System.Data.Common.DataColumnMapping("avail_Spam", "avail_Spam"), New System.Data.Common.DataColumnMapping("avail_Home", "avail_Home"), New System.Data.Common.DataColumnMapping("avail_Work", "avail_Work"), New System.Data.Common.DataColumnMapping("avail_Invoice", "avail_Invoice"), New System.Data.Common.DataColumnMapping("avail_Post", "avail_Post"), New System.Data.Common.DataColumnMapping("avail_Mobile", "avail_Mobile"), New System.Data.Common.DataColumnMapping("avail_Fax", "avail_Fax"), New System.Data.Common.DataColumnMapping("avail_WebPage", "avail_WebPage"), New System.Data.Common.DataColumnMapping("avail_Mail", "avail_Mail")})})
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[objAvailSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@avail_ForeignTable", System.Data.SqlDbType.VarChar, 50))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@avail_ForeignId", System.Data.SqlDbType.Int, 4))
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 16)
        Me.Label7.TabIndex = 779
        Me.Label7.Text = "PCC kód:"
        '
        'c_office_PCC
        '
        Me.c_office_PCC.BackColor = System.Drawing.Color.LightYellow
        Me.c_office_PCC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_PCC"))
        Me.c_office_PCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_office_PCC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_office_PCC.Location = New System.Drawing.Point(104, 40)
        Me.c_office_PCC.MaxLength = 10
        Me.c_office_PCC.Name = "c_office_PCC"
        Me.c_office_PCC.Size = New System.Drawing.Size(88, 20)
        Me.c_office_PCC.TabIndex = 1
        Me.c_office_PCC.Tag = "INPUT"
        Me.c_office_PCC.Text = "c_office_PCC"
        '
        'b_office_FilterFlightTickets
        '
        Me.b_office_FilterFlightTickets.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "office_FilterFlightTickets"))
        Me.b_office_FilterFlightTickets.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.b_office_FilterFlightTickets.Location = New System.Drawing.Point(8, 64)
        Me.b_office_FilterFlightTickets.Name = "b_office_FilterFlightTickets"
        Me.b_office_FilterFlightTickets.Size = New System.Drawing.Size(136, 24)
        Me.b_office_FilterFlightTickets.TabIndex = 2
        Me.b_office_FilterFlightTickets.Tag = "INPUT"
        Me.b_office_FilterFlightTickets.Text = "Repjegyek szűrése"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 16)
        Me.Label8.TabIndex = 782
        Me.Label8.Text = "Alap. kedvezmény:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.n_office_DefaultDiscountPercent)
        Me.GroupBox1.Controls.Add(Me.c_office_PCC)
        Me.GroupBox1.Controls.Add(Me.b_office_FilterFlightTickets)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.n_office_DiscountModifiable)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(304, 224)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 120)
        Me.GroupBox1.TabIndex = 784
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "CONTAINER"
        Me.GroupBox1.Text = "Repülőjegy kiállítás"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(128, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 16)
        Me.Label10.TabIndex = 786
        Me.Label10.Text = "%"
        '
        'n_office_DefaultDiscountPercent
        '
        Me.n_office_DefaultDiscountPercent.BackColor = System.Drawing.Color.LightYellow
        Me.n_office_DefaultDiscountPercent.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "office_DefaultDiscountPercent"))
        Me.n_office_DefaultDiscountPercent.DataType = GetType(Integer)
        Me.n_office_DefaultDiscountPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n_office_DefaultDiscountPercent.Location = New System.Drawing.Point(144, 16)
        Me.n_office_DefaultDiscountPercent.Name = "n_office_DefaultDiscountPercent"
        Me.n_office_DefaultDiscountPercent.PostValidation.ErrorMessage = "Hibás érték."
        Me.n_office_DefaultDiscountPercent.PostValidation.Inherit = CType(0, C1.Win.C1Input.PostValidationInheritFlags)
        Me.n_office_DefaultDiscountPercent.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(0, Long), CType(100, Long), True, True)})
        Me.n_office_DefaultDiscountPercent.Size = New System.Drawing.Size(48, 20)
        Me.n_office_DefaultDiscountPercent.TabIndex = 0
        Me.n_office_DefaultDiscountPercent.Tag = "INPUT"
        Me.n_office_DefaultDiscountPercent.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'n_office_DiscountModifiable
        '
        Me.n_office_DiscountModifiable.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "office_DiscountModifiable"))
        Me.n_office_DiscountModifiable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.n_office_DiscountModifiable.Location = New System.Drawing.Point(8, 88)
        Me.n_office_DiscountModifiable.Name = "n_office_DiscountModifiable"
        Me.n_office_DiscountModifiable.Size = New System.Drawing.Size(160, 24)
        Me.n_office_DiscountModifiable.TabIndex = 3
        Me.n_office_DiscountModifiable.Tag = "INPUT"
        Me.n_office_DiscountModifiable.Text = "Kedvezmény módosítható"
        '
        'Label11
        '
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(8, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 16)
        Me.Label11.TabIndex = 786
        Me.Label11.Text = "Azonosító:"
        '
        'n_office_TechId
        '
        Me.n_office_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.n_office_TechId.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_TechId"))
        Me.n_office_TechId.Enabled = False
        Me.n_office_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_office_TechId.ForeColor = System.Drawing.SystemColors.ControlText
        Me.n_office_TechId.Location = New System.Drawing.Point(88, 16)
        Me.n_office_TechId.MaxLength = 5
        Me.n_office_TechId.Name = "n_office_TechId"
        Me.n_office_TechId.Size = New System.Drawing.Size(104, 20)
        Me.n_office_TechId.TabIndex = 11
        Me.n_office_TechId.Tag = ""
        Me.n_office_TechId.Text = "n_office_TechId"
        '
        'office_BookkeepingCode
        '
        Me.office_BookkeepingCode.BackColor = System.Drawing.Color.LightYellow
        Me.office_BookkeepingCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_BookkeepingCode"))
        Me.office_BookkeepingCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.office_BookkeepingCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.office_BookkeepingCode.Location = New System.Drawing.Point(88, 88)
        Me.office_BookkeepingCode.MaxLength = 5
        Me.office_BookkeepingCode.Name = "office_BookkeepingCode"
        Me.office_BookkeepingCode.Size = New System.Drawing.Size(104, 20)
        Me.office_BookkeepingCode.TabIndex = 789
        Me.office_BookkeepingCode.Tag = "INPUT"
        Me.office_BookkeepingCode.Text = "office_BookkeepingCode"
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(8, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(136, 16)
        Me.Label14.TabIndex = 790
        Me.Label14.Text = "Könyvelési kód:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.office_NorrivikCode)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.office_AtlasCode)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.c_office_NUCode)
        Me.GroupBox3.Controls.Add(Me.c_office_IATA)
        Me.GroupBox3.Controls.Add(Me.office_BookkeepingCode)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.n_office_TechId)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(304, 56)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 168)
        Me.GroupBox3.TabIndex = 791
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "CONTAINER"
        Me.GroupBox3.Text = "Azonosítók"
        '
        'office_NorrivikCode
        '
        Me.office_NorrivikCode.BackColor = System.Drawing.Color.LightYellow
        Me.office_NorrivikCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_NorrivikCode"))
        Me.office_NorrivikCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.office_NorrivikCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.office_NorrivikCode.Location = New System.Drawing.Point(88, 136)
        Me.office_NorrivikCode.MaxLength = 5
        Me.office_NorrivikCode.Name = "office_NorrivikCode"
        Me.office_NorrivikCode.Size = New System.Drawing.Size(104, 20)
        Me.office_NorrivikCode.TabIndex = 794
        Me.office_NorrivikCode.Tag = "INPUT"
        Me.office_NorrivikCode.Text = "office_NorrivikCode"
        '
        'Label13
        '
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(8, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 16)
        Me.Label13.TabIndex = 793
        Me.Label13.Text = "Eurom. kód:"
        '
        'office_AtlasCode
        '
        Me.office_AtlasCode.BackColor = System.Drawing.Color.LightYellow
        Me.office_AtlasCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_AtlasCode"))
        Me.office_AtlasCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.office_AtlasCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.office_AtlasCode.Location = New System.Drawing.Point(88, 112)
        Me.office_AtlasCode.MaxLength = 20
        Me.office_AtlasCode.Name = "office_AtlasCode"
        Me.office_AtlasCode.Size = New System.Drawing.Size(104, 20)
        Me.office_AtlasCode.TabIndex = 792
        Me.office_AtlasCode.Tag = "INPUT"
        Me.office_AtlasCode.Text = "office_AtlasCode"
        '
        'Label12
        '
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(8, 115)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(136, 16)
        Me.Label12.TabIndex = 791
        Me.Label12.Text = "Atlasz kód:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.office_CanCancellationInsurance)
        Me.GroupBox4.Controls.Add(Me.office_CanInsuranceFromReservation)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 272)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(288, 72)
        Me.GroupBox4.TabIndex = 792
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "CONTAINER"
        Me.GroupBox4.Text = "Foglalásból..."
        '
        'office_CanCancellationInsurance
        '
        Me.office_CanCancellationInsurance.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "office_CanCancellationInsurance"))
        Me.office_CanCancellationInsurance.Location = New System.Drawing.Point(8, 40)
        Me.office_CanCancellationInsurance.Name = "office_CanCancellationInsurance"
        Me.office_CanCancellationInsurance.Size = New System.Drawing.Size(264, 24)
        Me.office_CanCancellationInsurance.TabIndex = 1
        Me.office_CanCancellationInsurance.Tag = "INPUT"
        Me.office_CanCancellationInsurance.Text = "Számlázhat útlemondási biztosítást"
        '
        'office_CanInsuranceFromReservation
        '
        Me.office_CanInsuranceFromReservation.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "office_CanInsuranceFromReservation"))
        Me.office_CanInsuranceFromReservation.Location = New System.Drawing.Point(8, 16)
        Me.office_CanInsuranceFromReservation.Name = "office_CanInsuranceFromReservation"
        Me.office_CanInsuranceFromReservation.Size = New System.Drawing.Size(264, 24)
        Me.office_CanInsuranceFromReservation.TabIndex = 0
        Me.office_CanInsuranceFromReservation.Tag = "INPUT"
        Me.office_CanInsuranceFromReservation.Text = "Készíthet biztosítást"
        '
        'daldelorOffice
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(514, 352)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.c_office_Name)
        Me.Controls.Add(Me.n_office_center_TechId)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TravelAgencyBTN)
        Me.Controls.Add(Me.n_office_QUALARA_UniId)
        Me.Controls.Add(Me.c_office_Contact)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.c_office_Email)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.c_office_Fax)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.c_office_Telephone)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.c_office_Address)
        Me.Controls.Add(Me.c_office_City)
        Me.Controls.Add(Me.c_office_PostCode)
        Me.Controls.Add(Me.office_Active)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label23)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorOffice"
        Me.Text = "Irodák"
        Me.Controls.SetChildIndex(Me.Label23, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.office_Active, 0)
        Me.Controls.SetChildIndex(Me.c_office_PostCode, 0)
        Me.Controls.SetChildIndex(Me.c_office_City, 0)
        Me.Controls.SetChildIndex(Me.c_office_Address, 0)
        Me.Controls.SetChildIndex(Me.Label62, 0)
        Me.Controls.SetChildIndex(Me.c_office_Telephone, 0)
        Me.Controls.SetChildIndex(Me.Label61, 0)
        Me.Controls.SetChildIndex(Me.c_office_Fax, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.c_office_Email, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.c_office_Contact, 0)
        Me.Controls.SetChildIndex(Me.n_office_QUALARA_UniId, 0)
        Me.Controls.SetChildIndex(Me.TravelAgencyBTN, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.n_office_center_TechId, 0)
        Me.Controls.SetChildIndex(Me.c_office_Name, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfficeDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.n_office_DefaultDiscountPercent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
