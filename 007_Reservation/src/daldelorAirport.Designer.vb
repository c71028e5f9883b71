Imports System.Data.SqlClient
Partial Class daldelorAirport
    Inherits CaltaVik.DataForm

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorAirport))
        Me.AirportDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.AirportDS1 = New Reservation.AirportDS
        Me.c_airport_Code = New System.Windows.Forms.TextBox
        Me.c_airport_Name = New System.Windows.Forms.TextBox
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.AirportView = New System.Data.DataView
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.GridView = New System.Data.DataView
        Me.Label1 = New System.Windows.Forms.Label
        CType(ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirportDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirportView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        ParentView.Table = Me.AirportDS1.istAirport
        '
        'AirportDA
        '
        Me.AirportDA.SelectCommand = Me.SqlSelectCommand1
        Me.AirportDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istAirport", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("airport_UniId", "airport_UniId"), New System.Data.Common.DataColumnMapping("airport_SysActive", "airport_SysActive"), New System.Data.Common.DataColumnMapping("airport_city_UniId", "airport_city_UniId"), New System.Data.Common.DataColumnMapping("airport_Name", "airport_Name"), New System.Data.Common.DataColumnMapping("airport_Code", "airport_Code"), New System.Data.Common.DataColumnMapping("airport_Important", "airport_Important")})})
        Me.AirportDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istAirportSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@where", System.Data.SqlDbType.NVarChar, 1000))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istAirportSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airport_SysActive", System.Data.SqlDbType.Bit, 1, "airport_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airport_city_UniId", System.Data.SqlDbType.Int, 4, "airport_city_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airport_Name", System.Data.SqlDbType.NVarChar, 200, "airport_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airport_Code", System.Data.SqlDbType.NVarChar, 10, "airport_Code"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airport_Important", System.Data.SqlDbType.Bit, 1, "airport_Important"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_airport_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "airport_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airport_UniId", System.Data.SqlDbType.Int, 4, "airport_UniId"))
        '
        'AirportDS1
        '
        Me.AirportDS1.DataSetName = "AirportDS"
        Me.AirportDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'c_airport_Code
        '
        Me.c_airport_Code.BackColor = System.Drawing.Color.LightYellow
        Me.c_airport_Code.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.c_airport_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_airport_Code.Location = New System.Drawing.Point(464, 208)
        Me.c_airport_Code.MaxLength = 10
        Me.c_airport_Code.Name = "c_airport_Code"
        Me.c_airport_Code.Size = New System.Drawing.Size(80, 20)
        Me.c_airport_Code.TabIndex = 42
        Me.c_airport_Code.Tag = "CONTROL"
        Me.c_airport_Code.Text = ""
        '
        'c_airport_Name
        '
        Me.c_airport_Name.BackColor = System.Drawing.Color.LightYellow
        Me.c_airport_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_airport_Name.Location = New System.Drawing.Point(80, 208)
        Me.c_airport_Name.MaxLength = 200
        Me.c_airport_Name.Name = "c_airport_Name"
        Me.c_airport_Name.Size = New System.Drawing.Size(384, 20)
        Me.c_airport_Name.TabIndex = 40
        Me.c_airport_Name.Tag = "CONTROL"
        Me.c_airport_Name.Text = ""
        '
        'DataGrid1
        '
        Me.DataGrid1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.DataSource = Me.AirportView
        Me.DataGrid1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.RowHeaderWidth = 15
        Me.DataGrid1.Size = New System.Drawing.Size(562, 200)
        Me.DataGrid1.TabIndex = 55
        Me.DataGrid1.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.DataGrid1.Tag = ""
        '
        'AirportView
        '
        Me.AirportView.AllowNew = False
        Me.AirportView.Table = Me.AirportDS1.istAirport
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridTableStyle1.DataGrid = Me.DataGrid1
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridBoolColumn1, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "istAirport"
        Me.DataGridTableStyle1.RowHeaderWidth = 15
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.FalseValue = False
        Me.DataGridBoolColumn1.HeaderText = "Fontos"
        Me.DataGridBoolColumn1.MappingName = "airport_Important"
        Me.DataGridBoolColumn1.NullValue = resources.GetObject("DataGridBoolColumn1.NullValue")
        Me.DataGridBoolColumn1.TrueValue = True
        Me.DataGridBoolColumn1.Width = 60
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Név"
        Me.DataGridTextBoxColumn1.MappingName = "airport_Name"
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 390
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "IATA"
        Me.DataGridTextBoxColumn2.MappingName = "airport_Code"
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 75
        '
        'GridView
        '
        Me.GridView.AllowDelete = False
        Me.GridView.AllowEdit = False
        Me.GridView.AllowNew = False
        Me.GridView.Table = Me.AirportDS1.istAirport
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 211)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Keresés:"
        '
        'daldelorAirport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(562, 240)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.c_airport_Code)
        Me.Controls.Add(Me.c_airport_Name)
        Me.Controls.Add(Me.Label1)
        Me.Name = "daldelorAirport"
        Me.Text = "Repterek"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.c_airport_Name, 0)
        Me.Controls.SetChildIndex(Me.c_airport_Code, 0)
        Me.Controls.SetChildIndex(Me.DataGrid1, 0)
        CType(ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirportDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirportView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents AirportDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents AirportView As System.Data.DataView
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents c_airport_Code As System.Windows.Forms.TextBox
    Friend WithEvents GridView As System.Data.DataView
    Friend WithEvents AirportDS1 As Reservation.AirportDS
    Friend WithEvents DataGridBoolColumn1 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents c_airport_Name As System.Windows.Forms.TextBox
End Class
