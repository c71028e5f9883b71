Partial Class daldelorRegion
    Inherits CaltaVik.DataForm
    Friend WithEvents CountryFilterCB As System.Windows.Forms.ComboBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents region_CodeTB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RegionDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents RegionDS1 As Reservation.RegionDS
    Friend WithEvents CountryFilterView As System.Data.DataView
    Friend WithEvents c_region_Name As System.Windows.Forms.TextBox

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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorRegion))
        Me.CountryFilterCB = New System.Windows.Forms.ComboBox
        Me.CountryFilterView = New System.Data.DataView
        Me.RegionDS1 = New Reservation.RegionDS
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.region_CodeTB = New System.Windows.Forms.TextBox
        Me.c_region_Name = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.RegionDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryFilterView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegionDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.RegionDS1.istRegion
        '
        'CountryFilterCB
        '
        Me.CountryFilterCB.BackColor = System.Drawing.Color.LightYellow
        Me.CountryFilterCB.DataSource = Me.CountryFilterView
        Me.CountryFilterCB.DisplayMember = "country_NameHun"
        Me.CountryFilterCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryFilterCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CountryFilterCB.Location = New System.Drawing.Point(8, 8)
        Me.CountryFilterCB.Name = "CountryFilterCB"
        Me.CountryFilterCB.Size = New System.Drawing.Size(184, 21)
        Me.CountryFilterCB.TabIndex = 16
        Me.CountryFilterCB.Tag = "CONTROL"
        Me.CountryFilterCB.ValueMember = "country_UniId"
        '
        'CountryFilterView
        '
        Me.CountryFilterView.Table = Me.RegionDS1.istCountry
        '
        'RegionDS1
        '
        Me.RegionDS1.DataSetName = "RegionDS"
        Me.RegionDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ListBox1.DataSource = Me.ParentView
        Me.ListBox1.DisplayMember = "region_Name"
        Me.ListBox1.Location = New System.Drawing.Point(8, 32)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(184, 238)
        Me.ListBox1.TabIndex = 15
        Me.ListBox1.ValueMember = "region_UniId"
        '
        'region_CodeTB
        '
        Me.region_CodeTB.BackColor = System.Drawing.Color.LightYellow
        Me.region_CodeTB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "region_Code"))
        Me.region_CodeTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.region_CodeTB.Location = New System.Drawing.Point(272, 72)
        Me.region_CodeTB.MaxLength = 5
        Me.region_CodeTB.Name = "region_CodeTB"
        Me.region_CodeTB.Size = New System.Drawing.Size(96, 20)
        Me.region_CodeTB.TabIndex = 14
        Me.region_CodeTB.Tag = "INPUT"
        Me.region_CodeTB.Text = "region_CodeTB"
        '
        'c_region_Name
        '
        Me.c_region_Name.BackColor = System.Drawing.Color.LightYellow
        Me.c_region_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "region_Name"))
        Me.c_region_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_region_Name.Location = New System.Drawing.Point(272, 8)
        Me.c_region_Name.MaxLength = 100
        Me.c_region_Name.Name = "c_region_Name"
        Me.c_region_Name.Size = New System.Drawing.Size(184, 20)
        Me.c_region_Name.TabIndex = 13
        Me.c_region_Name.Tag = "INPUT-SEARCH"
        Me.c_region_Name.Text = "region_NameTB"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(200, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Kód:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(200, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Név:"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "region_country_UniId"))
        Me.ComboBox1.DataSource = Me.RegionDS1.istCountry
        Me.ComboBox1.DisplayMember = "country_NameHun"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBox1.Location = New System.Drawing.Point(272, 40)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox1.TabIndex = 9
        Me.ComboBox1.Tag = "INPUT"
        Me.ComboBox1.ValueMember = "country_UniId"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(200, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Ország:"
        '
        'RegionDA
        '
        Me.RegionDA.SelectCommand = Me.SqlSelectCommand1
        Me.RegionDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istRegion", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("region_UniId", "region_UniId"), New System.Data.Common.DataColumnMapping("region_SysActive", "region_SysActive"), New System.Data.Common.DataColumnMapping("region_mitenia_UniId", "region_mitenia_UniId"), New System.Data.Common.DataColumnMapping("region_Name", "region_Name"), New System.Data.Common.DataColumnMapping("region_country_UniId", "region_country_UniId"), New System.Data.Common.DataColumnMapping("region_Code", "region_Code")})})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istRegionSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'daldelorRegion
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(466, 280)
        Me.Controls.Add(Me.CountryFilterCB)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.region_CodeTB)
        Me.Controls.Add(Me.c_region_Name)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "daldelorRegion"
        Me.Text = "Régiók"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.ComboBox1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.c_region_Name, 0)
        Me.Controls.SetChildIndex(Me.region_CodeTB, 0)
        Me.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.Controls.SetChildIndex(Me.CountryFilterCB, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryFilterView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegionDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
