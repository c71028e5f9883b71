Partial Class daldelorCity
    Inherits CaltaVik.DataForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents c_city_IATA As System.Windows.Forms.TextBox
    Friend WithEvents n_country_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents c_city_Postcode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents c_city_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CityDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents CityDS1 As CityDS
    Friend WithEvents CountryFilterCB As System.Windows.Forms.ComboBox
    Friend WithEvents CountryFilterView As System.Data.DataView
    Friend WithEvents CountyHUNCB As System.Windows.Forms.ComboBox
    Friend WithEvents RegionCB As System.Windows.Forms.ComboBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorCity))
        Me.CountryFilterCB = New System.Windows.Forms.ComboBox
        Me.CountryFilterView = New System.Data.DataView
        Me.CityDS1 = New CityDS
        Me.c_city_IATA = New System.Windows.Forms.TextBox
        Me.n_country_UniId = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CountyHUNCB = New System.Windows.Forms.ComboBox
        Me.RegionCB = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.c_city_Postcode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.c_city_Name = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.CityDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryFilterView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.CityDS1.istCity
        '
        'CountryFilterCB
        '
        Me.CountryFilterCB.BackColor = System.Drawing.Color.LightYellow
        Me.CountryFilterCB.DataSource = Me.CountryFilterView
        Me.CountryFilterCB.DisplayMember = "country_NameHun"
        Me.CountryFilterCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryFilterCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CountryFilterCB.Location = New System.Drawing.Point(56, 8)
        Me.CountryFilterCB.MaxDropDownItems = 30
        Me.CountryFilterCB.Name = "CountryFilterCB"
        Me.CountryFilterCB.Size = New System.Drawing.Size(232, 21)
        Me.CountryFilterCB.TabIndex = 50
        Me.CountryFilterCB.Tag = "CONTROL"
        Me.CountryFilterCB.ValueMember = "country_UniId"
        '
        'CountryFilterView
        '
        Me.CountryFilterView.Table = Me.CityDS1.istCountry
        '
        'CityDS1
        '
        Me.CityDS1.DataSetName = "CityDS"
        Me.CityDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'c_city_IATA
        '
        Me.c_city_IATA.BackColor = System.Drawing.Color.LightYellow
        Me.c_city_IATA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "city_IATA"))
        Me.c_city_IATA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_city_IATA.Location = New System.Drawing.Point(616, 64)
        Me.c_city_IATA.MaxLength = 3
        Me.c_city_IATA.Name = "c_city_IATA"
        Me.c_city_IATA.Size = New System.Drawing.Size(64, 20)
        Me.c_city_IATA.TabIndex = 48
        Me.c_city_IATA.Tag = "INPUT"
        Me.c_city_IATA.Text = "c_city_IATA"
        '
        'n_country_UniId
        '
        Me.n_country_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.n_country_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "country_UniId"))
        Me.n_country_UniId.DataSource = Me.CityDS1.istCountry
        Me.n_country_UniId.DisplayMember = "country_NameHun"
        Me.n_country_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_country_UniId.Enabled = False
        Me.n_country_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n_country_UniId.Location = New System.Drawing.Point(400, 160)
        Me.n_country_UniId.MaxDropDownItems = 30
        Me.n_country_UniId.Name = "n_country_UniId"
        Me.n_country_UniId.Size = New System.Drawing.Size(280, 21)
        Me.n_country_UniId.TabIndex = 45
        Me.n_country_UniId.Tag = ""
        Me.n_country_UniId.ValueMember = "country_UniId"
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "city_Hungarian"))
        Me.CheckBox1.Location = New System.Drawing.Point(584, 192)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox1.Size = New System.Drawing.Size(96, 32)
        Me.CheckBox1.TabIndex = 43
        Me.CheckBox1.Tag = "INPUT"
        Me.CheckBox1.Text = "Magyar"
        '
        'CountyHUNCB
        '
        Me.CountyHUNCB.BackColor = System.Drawing.Color.LightYellow
        Me.CountyHUNCB.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "city_county_UniId"))
        Me.CountyHUNCB.DataSource = Me.CityDS1.istCountyHUN
        Me.CountyHUNCB.DisplayMember = "countyhun_Name"
        Me.CountyHUNCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountyHUNCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CountyHUNCB.Location = New System.Drawing.Point(400, 128)
        Me.CountyHUNCB.MaxDropDownItems = 30
        Me.CountyHUNCB.Name = "CountyHUNCB"
        Me.CountyHUNCB.Size = New System.Drawing.Size(280, 21)
        Me.CountyHUNCB.TabIndex = 41
        Me.CountyHUNCB.Tag = "INPUT"
        Me.CountyHUNCB.ValueMember = "countyhun_UniId"
        '
        'RegionCB
        '
        Me.RegionCB.BackColor = System.Drawing.Color.LightYellow
        Me.RegionCB.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "city_region_UniId"))
        Me.RegionCB.DataSource = Me.CityDS1.istRegion
        Me.RegionCB.DisplayMember = "region_Name"
        Me.RegionCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RegionCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RegionCB.Location = New System.Drawing.Point(400, 96)
        Me.RegionCB.MaxDropDownItems = 30
        Me.RegionCB.Name = "RegionCB"
        Me.RegionCB.Size = New System.Drawing.Size(280, 21)
        Me.RegionCB.TabIndex = 40
        Me.RegionCB.Tag = "INPUT"
        Me.RegionCB.ValueMember = "region_UniId"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(296, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Régió:"
        '
        'c_city_Postcode
        '
        Me.c_city_Postcode.BackColor = System.Drawing.Color.LightYellow
        Me.c_city_Postcode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "city_PostCode"))
        Me.c_city_Postcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_city_Postcode.Location = New System.Drawing.Point(400, 64)
        Me.c_city_Postcode.MaxLength = 10
        Me.c_city_Postcode.Name = "c_city_Postcode"
        Me.c_city_Postcode.Size = New System.Drawing.Size(104, 20)
        Me.c_city_Postcode.TabIndex = 38
        Me.c_city_Postcode.Tag = "INPUT-SEARCH"
        Me.c_city_Postcode.Text = "city_PostcodeTB"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(296, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Irányítószám:"
        '
        'c_city_Name
        '
        Me.c_city_Name.BackColor = System.Drawing.Color.LightYellow
        Me.c_city_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "city_Name"))
        Me.c_city_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_city_Name.Location = New System.Drawing.Point(400, 32)
        Me.c_city_Name.MaxLength = 100
        Me.c_city_Name.Name = "c_city_Name"
        Me.c_city_Name.Size = New System.Drawing.Size(280, 20)
        Me.c_city_Name.TabIndex = 35
        Me.c_city_Name.Tag = "INPUT-SEARCH"
        Me.c_city_Name.Text = "city_NameTB"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(296, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Név:"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ListBox1.DataSource = Me.ParentView
        Me.ListBox1.DisplayMember = "city_Name"
        Me.ListBox1.Location = New System.Drawing.Point(8, 32)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(280, 368)
        Me.ListBox1.TabIndex = 34
        Me.ListBox1.Tag = "CONTROL"
        Me.ListBox1.ValueMember = "city_UniId"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(296, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 42
        Me.Label4.Tag = ""
        Me.Label4.Text = "Megye:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(296, 163)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 46
        Me.Label5.Tag = ""
        Me.Label5.Text = "Ország:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(552, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "IATA:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 51
        Me.Label7.Tag = ""
        Me.Label7.Text = "Ország:"
        '
        'CityDA
        '
        Me.CityDA.SelectCommand = Me.SqlSelectCommand1
        Me.CityDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istCity", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("city_UniId", "city_UniId"), New System.Data.Common.DataColumnMapping("city_SysActive", "city_SysActive"), New System.Data.Common.DataColumnMapping("city_Name", "city_Name"), New System.Data.Common.DataColumnMapping("city_PostCode", "city_PostCode"), New System.Data.Common.DataColumnMapping("city_region_UniId", "city_region_UniId"), New System.Data.Common.DataColumnMapping("city_county_UniId", "city_county_UniId"), New System.Data.Common.DataColumnMapping("city_Hungarian", "city_Hungarian"), New System.Data.Common.DataColumnMapping("city_IATA", "city_IATA")})})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istCitySP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'daldelorCity
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(690, 408)
        Me.Controls.Add(Me.CountryFilterCB)
        Me.Controls.Add(Me.c_city_IATA)
        Me.Controls.Add(Me.n_country_UniId)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CountyHUNCB)
        Me.Controls.Add(Me.RegionCB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.c_city_Postcode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.c_city_Name)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Name = "daldelorCity"
        Me.Text = "Települések"
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.c_city_Name, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.c_city_Postcode, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.RegionCB, 0)
        Me.Controls.SetChildIndex(Me.CountyHUNCB, 0)
        Me.Controls.SetChildIndex(Me.CheckBox1, 0)
        Me.Controls.SetChildIndex(Me.n_country_UniId, 0)
        Me.Controls.SetChildIndex(Me.c_city_IATA, 0)
        Me.Controls.SetChildIndex(Me.CountryFilterCB, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryFilterView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
