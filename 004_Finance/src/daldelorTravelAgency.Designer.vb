Partial Public Class daldelorTravelAgency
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

    Friend WithEvents TravelAgencyDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents TravelAgencyView As System.Data.DataView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents AvailGrid1 As CaltaVik.AvailGrid
    Friend WithEvents TragTV As System.Windows.Forms.TreeView
    Friend WithEvents trag_ForeignIdTB As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents trag_cprogtypeCB As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TravelAgencyDS As Finance.TravelAgencyDS
    Friend WithEvents c_trag_Name As System.Windows.Forms.TextBox
    Friend WithEvents trag_trag_UniId As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorTravelAgency))
        Me.TravelAgencyView = New System.Data.DataView
        Me.TravelAgencyDS = New Finance.TravelAgencyDS()
        Me.TravelAgencyDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.TragTV = New System.Windows.Forms.TreeView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.trag_ForeignIdTB = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.trag_trag_UniId = New System.Windows.Forms.ComboBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.c_trag_Name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.trag_cprogtypeCB = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.AvailGrid1 = New CaltaVik.AvailGrid()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TravelAgencyView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TravelAgencyDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.TravelAgencyDS.istTravelAgency
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'TravelAgencyView
        '
        Me.TravelAgencyView.Table = Me.TravelAgencyDS.istTravelAgencys
        '
        'TravelAgencyDS
        '
        Me.TravelAgencyDS.DataSetName = "TravelAgencyDS"
        Me.TravelAgencyDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'TravelAgencyDA
        '
        Me.TravelAgencyDA.SelectCommand = Me.SqlSelectCommand2
        Me.TravelAgencyDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTravelAgency", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("trag_UniId", "trag_UniId"), New System.Data.Common.DataColumnMapping("trag_SysActive", "trag_SysActive"), New System.Data.Common.DataColumnMapping("trag_country_UniId", "trag_country_UniId"), New System.Data.Common.DataColumnMapping("trag_Name", "trag_Name"), New System.Data.Common.DataColumnMapping("trag_Active", "trag_Active"), New System.Data.Common.DataColumnMapping("trag_TAXNumber", "trag_TAXNumber"), New System.Data.Common.DataColumnMapping("trag_BankName", "trag_BankName"), New System.Data.Common.DataColumnMapping("trag_UID", "trag_UID"), New System.Data.Common.DataColumnMapping("trag_Organizer", "trag_Organizer"), New System.Data.Common.DataColumnMapping("trag_Reseller", "trag_Reseller"), New System.Data.Common.DataColumnMapping("trag_Selectable", "trag_Selectable"), New System.Data.Common.DataColumnMapping("trag_trag_UniId", "trag_trag_UniId"), New System.Data.Common.DataColumnMapping("trag_MITENIA", "trag_MITENIA"), New System.Data.Common.DataColumnMapping("trag_center_UniId", "trag_center_UniId"), New System.Data.Common.DataColumnMapping("trag_LicenceNumber", "trag_LicenceNumber"), New System.Data.Common.DataColumnMapping("trag_cprogtype_UniId", "trag_cprogtype_UniId"), New System.Data.Common.DataColumnMapping("trag_ForeignId", "trag_ForeignId")})})
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istTravelAgencySP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FilterSQL", System.Data.SqlDbType.NVarChar, 300))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istTravelAgencySP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FilterSQL", System.Data.SqlDbType.NVarChar, 400))
        '
        'TragTV
        '
        Me.TragTV.BackColor = System.Drawing.Color.LightYellow
        Me.TragTV.HideSelection = False
        Me.TragTV.ImageIndex = -1
        Me.TragTV.Indent = 19
        Me.TragTV.ItemHeight = 16
        Me.TragTV.Location = New System.Drawing.Point(8, 8)
        Me.TragTV.Name = "TragTV"
        Me.TragTV.SelectedImageIndex = -1
        Me.TragTV.Size = New System.Drawing.Size(312, 296)
        Me.TragTV.TabIndex = 23
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ItemSize = New System.Drawing.Size(66, 18)
        Me.TabControl1.Location = New System.Drawing.Point(328, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(464, 296)
        Me.TabControl1.TabIndex = 24
        Me.TabControl1.Tag = "CONTAINER"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.trag_ForeignIdTB)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.trag_trag_UniId)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.c_trag_Name)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.trag_cprogtypeCB)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(456, 270)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "CONTAINER"
        Me.TabPage1.Text = "Alapadatok"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 200)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 64)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        '
        'CheckBox5
        '
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "trag_MITENIA"))
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox5.Location = New System.Drawing.Point(32, 16)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(64, 16)
        Me.CheckBox5.TabIndex = 39
        Me.CheckBox5.Text = "MITENIA"
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "trag_Organizer"))
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(160, 16)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(104, 16)
        Me.CheckBox2.TabIndex = 34
        Me.CheckBox2.Text = "Szervező"
        '
        'CheckBox3
        '
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "trag_Reseller"))
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox3.Location = New System.Drawing.Point(160, 40)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(104, 16)
        Me.CheckBox3.TabIndex = 35
        Me.CheckBox3.Text = "Viszonteladó"
        '
        'CheckBox4
        '
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "trag_Selectable"))
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox4.Location = New System.Drawing.Point(328, 16)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(88, 16)
        Me.CheckBox4.TabIndex = 55
        Me.CheckBox4.Tag = "INPUT"
        Me.CheckBox4.Text = "Választható"
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "trag_Active"))
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(328, 40)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1.TabIndex = 25
        Me.CheckBox1.Text = "Aktív"
        '
        'trag_ForeignIdTB
        '
        Me.trag_ForeignIdTB.BackColor = System.Drawing.Color.LightYellow
        Me.trag_ForeignIdTB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "trag_ForeignId"))
        Me.trag_ForeignIdTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.trag_ForeignIdTB.Location = New System.Drawing.Point(336, 152)
        Me.trag_ForeignIdTB.Name = "trag_ForeignIdTB"
        Me.trag_ForeignIdTB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.trag_ForeignIdTB.Size = New System.Drawing.Size(112, 20)
        Me.trag_ForeignIdTB.TabIndex = 54
        Me.trag_ForeignIdTB.Tag = "INPUT"
        Me.trag_ForeignIdTB.Text = "trag_ForeignIdTB"
        Me.trag_ForeignIdTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(224, 155)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 16)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "Idegen azonosító:"
        '
        'Label9
        '
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(8, 179)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Kliens program:"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "trag_LicenceNumber"))
        Me.TextBox5.Enabled = False
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox5.Location = New System.Drawing.Point(120, 104)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(328, 20)
        Me.TextBox5.TabIndex = 41
        Me.TextBox5.Text = ""
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 16)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Engedélyszám:"
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(8, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Központ:"
        '
        'trag_trag_UniId
        '
        Me.trag_trag_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.trag_trag_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "trag_trag_UniId"))
        Me.trag_trag_UniId.DataSource = Me.TravelAgencyView
        Me.trag_trag_UniId.DisplayMember = "trag_Name"
        Me.trag_trag_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.trag_trag_UniId.Enabled = False
        Me.trag_trag_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.trag_trag_UniId.ItemHeight = 13
        Me.trag_trag_UniId.Location = New System.Drawing.Point(120, 8)
        Me.trag_trag_UniId.Name = "trag_trag_UniId"
        Me.trag_trag_UniId.Size = New System.Drawing.Size(328, 21)
        Me.trag_trag_UniId.TabIndex = 37
        Me.trag_trag_UniId.ValueMember = "trag_UniId"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "trag_UID"))
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox4.Location = New System.Drawing.Point(120, 152)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 20)
        Me.TextBox4.TabIndex = 33
        Me.TextBox4.Tag = "SEARCH"
        Me.TextBox4.Text = ""
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 155)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Iroda azonosító:"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "trag_country_UniId"))
        Me.ComboBox1.DisplayMember = "country_NameHun"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBox1.ItemHeight = 13
        Me.ComboBox1.Location = New System.Drawing.Point(120, 56)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(328, 21)
        Me.ComboBox1.TabIndex = 31
        Me.ComboBox1.ValueMember = "country_UniId"
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Ország:"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "trag_BankName"))
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox3.Location = New System.Drawing.Point(120, 128)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(328, 20)
        Me.TextBox3.TabIndex = 29
        Me.TextBox3.Text = ""
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Bank:"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "trag_TAXNumber"))
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.Location = New System.Drawing.Point(120, 80)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(328, 20)
        Me.TextBox2.TabIndex = 27
        Me.TextBox2.Text = ""
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Adószám:"
        '
        'c_trag_Name
        '
        Me.c_trag_Name.BackColor = System.Drawing.Color.LightYellow
        Me.c_trag_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "trag_Name"))
        Me.c_trag_Name.Enabled = False
        Me.c_trag_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_trag_Name.Location = New System.Drawing.Point(120, 32)
        Me.c_trag_Name.Name = "c_trag_Name"
        Me.c_trag_Name.Size = New System.Drawing.Size(328, 20)
        Me.c_trag_Name.TabIndex = 24
        Me.c_trag_Name.Tag = "SEARCH"
        Me.c_trag_Name.Text = "c_trag_Name"
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Név:"
        '
        'trag_cprogtypeCB
        '
        Me.trag_cprogtypeCB.BackColor = System.Drawing.Color.LightYellow
        Me.trag_cprogtypeCB.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "trag_cprogtype_UniId"))
        Me.trag_cprogtypeCB.DisplayMember = "cprogtype_Name"
        Me.trag_cprogtypeCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.trag_cprogtypeCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.trag_cprogtypeCB.ItemHeight = 13
        Me.trag_cprogtypeCB.Location = New System.Drawing.Point(120, 176)
        Me.trag_cprogtypeCB.Name = "trag_cprogtypeCB"
        Me.trag_cprogtypeCB.Size = New System.Drawing.Size(328, 21)
        Me.trag_cprogtypeCB.TabIndex = 51
        Me.trag_cprogtypeCB.Tag = "INPUT"
        Me.trag_cprogtypeCB.ValueMember = "cprogtype_UniId"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.AvailGrid1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(456, 270)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Elérhetőségek"
        '
        'AvailGrid1
        '
        Me.AvailGrid1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AvailGrid1.AvailGridType = CaltaVik.Enums.AvailGridType.Comprehensive
        Me.AvailGrid1.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.AvailGrid1.CityTable = "istCity"
        Me.AvailGrid1.ControlsBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.AvailGrid1.ControlsForeColor = System.Drawing.Color.Black
        Me.AvailGrid1.CountryTable = "istCountry"
        Me.AvailGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AvailGrid1.Enabled = False
        Me.AvailGrid1.ForeignId = 0
        Me.AvailGrid1.ForeignTable = "istTravelAgency"
        Me.AvailGrid1.GridLineColor = System.Drawing.SystemColors.Control
        Me.AvailGrid1.HeaderBackColor = System.Drawing.SystemColors.Control
        Me.AvailGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.AvailGrid1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.AvailGrid1.Location = New System.Drawing.Point(0, 0)
        Me.AvailGrid1.Name = "AvailGrid1"
        Me.AvailGrid1.ParentDataForm = Me
        Me.AvailGrid1.ReadOnly = False
        Me.AvailGrid1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.AvailGrid1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.AvailGrid1.Size = New System.Drawing.Size(456, 270)
        Me.AvailGrid1.TabIndex = 0
        Me.AvailGrid1.Tag = ""
        '
        'daldelorTravelAgency
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AvailGrid = Me.AvailGrid1
        Me.ClientSize = New System.Drawing.Size(802, 312)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TragTV)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorTravelAgency"
        Me.Text = "Utazási irodák"
        Me.Controls.SetChildIndex(Me.TragTV, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TravelAgencyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TravelAgencyDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
