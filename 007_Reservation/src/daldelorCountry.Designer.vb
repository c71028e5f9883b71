<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorCountry
    Inherits CaltaVik.DataForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents country_CodeTB As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents country_IsHungaryCB As System.Windows.Forms.CheckBox
    Friend WithEvents country_TelPrefixTB As System.Windows.Forms.TextBox
    Friend WithEvents EUCB As System.Windows.Forms.CheckBox
    Friend WithEvents ContinentCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CountryDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents CountryDS1 As Reservation.CountryDS
    Friend WithEvents c_country_NameHun As System.Windows.Forms.TextBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorCountry))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.CountryDS1 = New Reservation.CountryDS
        Me.Label2 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.country_CodeTB = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.country_IsHungaryCB = New System.Windows.Forms.CheckBox
        Me.country_TelPrefixTB = New System.Windows.Forms.TextBox
        Me.EUCB = New System.Windows.Forms.CheckBox
        Me.ContinentCB = New System.Windows.Forms.ComboBox
        Me.c_country_NameHun = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CountryDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.CountryDS1.istCountry
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "country_curr_UniId"))
        Me.ComboBox1.DataSource = Me.CountryDS1.istCurrency
        Me.ComboBox1.DisplayMember = "curr_LongName"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBox1.Location = New System.Drawing.Point(392, 80)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(240, 21)
        Me.ComboBox1.TabIndex = 31
        Me.ComboBox1.Tag = "INPUT"
        Me.ComboBox1.ValueMember = "curr_UniId"
        '
        'CountryDS1
        '
        Me.CountryDS1.DataSetName = "CountryDS"
        Me.CountryDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(264, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(208, 16)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Pénznem:"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ListBox1.DataSource = Me.ParentView
        Me.ListBox1.DisplayMember = "country_NameHun"
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(240, 212)
        Me.ListBox1.TabIndex = 29
        Me.ListBox1.ValueMember = "country_UniId"
        '
        'country_CodeTB
        '
        Me.country_CodeTB.BackColor = System.Drawing.Color.LightYellow
        Me.country_CodeTB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "country_Code"))
        Me.country_CodeTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.country_CodeTB.Location = New System.Drawing.Point(392, 144)
        Me.country_CodeTB.MaxLength = 10
        Me.country_CodeTB.Name = "country_CodeTB"
        Me.country_CodeTB.Size = New System.Drawing.Size(104, 20)
        Me.country_CodeTB.TabIndex = 28
        Me.country_CodeTB.Tag = "INPUT"
        Me.country_CodeTB.Text = "country_CodeTB"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(264, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(208, 16)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Országkód:"
        '
        'country_IsHungaryCB
        '
        Me.country_IsHungaryCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "country_IsHungary"))
        Me.country_IsHungaryCB.Location = New System.Drawing.Point(528, 144)
        Me.country_IsHungaryCB.Name = "country_IsHungaryCB"
        Me.country_IsHungaryCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.country_IsHungaryCB.TabIndex = 26
        Me.country_IsHungaryCB.Tag = "INPUT"
        Me.country_IsHungaryCB.Text = "Magyarország"
        '
        'country_TelPrefixTB
        '
        Me.country_TelPrefixTB.BackColor = System.Drawing.Color.LightYellow
        Me.country_TelPrefixTB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "country_TelPrefix"))
        Me.country_TelPrefixTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.country_TelPrefixTB.Location = New System.Drawing.Point(392, 112)
        Me.country_TelPrefixTB.MaxLength = 5
        Me.country_TelPrefixTB.Name = "country_TelPrefixTB"
        Me.country_TelPrefixTB.Size = New System.Drawing.Size(104, 20)
        Me.country_TelPrefixTB.TabIndex = 24
        Me.country_TelPrefixTB.Tag = "INPUT"
        Me.country_TelPrefixTB.Text = "country_TelPrefixTB"
        '
        'EUCB
        '
        Me.EUCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "country_EU"))
        Me.EUCB.Location = New System.Drawing.Point(536, 112)
        Me.EUCB.Name = "EUCB"
        Me.EUCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EUCB.Size = New System.Drawing.Size(96, 24)
        Me.EUCB.TabIndex = 23
        Me.EUCB.Tag = "INPUT"
        Me.EUCB.Text = "EU tagország"
        '
        'ContinentCB
        '
        Me.ContinentCB.BackColor = System.Drawing.Color.LightYellow
        Me.ContinentCB.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "country_cont_UniId"))
        Me.ContinentCB.DataSource = Me.CountryDS1.istContinent
        Me.ContinentCB.DisplayMember = "cont_Name"
        Me.ContinentCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ContinentCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ContinentCB.Location = New System.Drawing.Point(392, 48)
        Me.ContinentCB.Name = "ContinentCB"
        Me.ContinentCB.Size = New System.Drawing.Size(240, 21)
        Me.ContinentCB.TabIndex = 21
        Me.ContinentCB.Tag = "INPUT"
        Me.ContinentCB.ValueMember = "cont_UniId"
        '
        'c_country_NameHun
        '
        Me.c_country_NameHun.BackColor = System.Drawing.Color.LightYellow
        Me.c_country_NameHun.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "country_NameHun"))
        Me.c_country_NameHun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_country_NameHun.Location = New System.Drawing.Point(392, 16)
        Me.c_country_NameHun.MaxLength = 100
        Me.c_country_NameHun.Name = "c_country_NameHun"
        Me.c_country_NameHun.Size = New System.Drawing.Size(240, 20)
        Me.c_country_NameHun.TabIndex = 20
        Me.c_country_NameHun.Tag = "INPUT-SEARCH"
        Me.c_country_NameHun.Text = "country_NameHunTB"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(264, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 16)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Ország:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(264, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(208, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Telefonszám előtag:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(264, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(208, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Kontinens:"
        '
        'CountryDA
        '
        Me.CountryDA.SelectCommand = Me.SqlSelectCommand1
        Me.CountryDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istCountry", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("country_UniId", "country_UniId"), New System.Data.Common.DataColumnMapping("country_SysActive", "country_SysActive"), New System.Data.Common.DataColumnMapping("country_NameHun", "country_NameHun"), New System.Data.Common.DataColumnMapping("country_cont_UniId", "country_cont_UniId"), New System.Data.Common.DataColumnMapping("country_EU", "country_EU"), New System.Data.Common.DataColumnMapping("country_TelPrefix", "country_TelPrefix"), New System.Data.Common.DataColumnMapping("country_IsHungary", "country_IsHungary"), New System.Data.Common.DataColumnMapping("country_Code", "country_Code"), New System.Data.Common.DataColumnMapping("country_curr_UniId", "country_curr_UniId")})})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istCountrySP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'daldelorCountry
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(642, 232)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.country_CodeTB)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.country_IsHungaryCB)
        Me.Controls.Add(Me.country_TelPrefixTB)
        Me.Controls.Add(Me.EUCB)
        Me.Controls.Add(Me.ContinentCB)
        Me.Controls.Add(Me.c_country_NameHun)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Name = "daldelorCountry"
        Me.Text = "Országok"
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.c_country_NameHun, 0)
        Me.Controls.SetChildIndex(Me.ContinentCB, 0)
        Me.Controls.SetChildIndex(Me.EUCB, 0)
        Me.Controls.SetChildIndex(Me.country_TelPrefixTB, 0)
        Me.Controls.SetChildIndex(Me.country_IsHungaryCB, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.country_CodeTB, 0)
        Me.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.ComboBox1, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
