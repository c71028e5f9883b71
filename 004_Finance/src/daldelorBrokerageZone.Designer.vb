Partial Class daldelorBrokerageZone

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents BrokerageZoneName As System.Windows.Forms.ListBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BrokerageZoneDS As Finance.BrokerageZoneDS
    Friend WithEvents BrokerageZoneDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents c_client_Name As System.Windows.Forms.TextBox
    Friend WithEvents brokzone_comission As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents n_brokzone_brokzonename_UniId As System.Windows.Forms.ComboBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorBrokerageZone))
        Me.BrokerageZoneName = New System.Windows.Forms.ListBox()
        Me.n_brokzone_brokzonename_UniId = New System.Windows.Forms.ComboBox()
        Me.BrokerageZoneDS = New Finance.BrokerageZoneDS()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BrokerageZoneDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.c_client_Name = New System.Windows.Forms.TextBox()
        Me.brokzone_comission = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrokerageZoneDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.brokzone_comission, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.BrokerageZoneDS.istBrokerageZone
        '
        'BrokerageZoneName
        '
        Me.BrokerageZoneName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BrokerageZoneName.DataSource = Me.ParentView
        Me.BrokerageZoneName.DisplayMember = "brokzonename_Name"
        Me.BrokerageZoneName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BrokerageZoneName.Location = New System.Drawing.Point(8, 8)
        Me.BrokerageZoneName.Name = "BrokerageZoneName"
        Me.BrokerageZoneName.Size = New System.Drawing.Size(208, 303)
        Me.BrokerageZoneName.TabIndex = 2
        Me.BrokerageZoneName.Tag = "CONTROL"
        Me.BrokerageZoneName.ValueMember = "brokzone_UniId"
        '
        'n_brokzone_brokzonename_UniId
        '
        Me.n_brokzone_brokzonename_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_brokzone_brokzonename_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "brokzone_brokzonename_UniId"))
        Me.n_brokzone_brokzonename_UniId.DataSource = Me.BrokerageZoneDS.istBrokerageZoneName
        Me.n_brokzone_brokzonename_UniId.DisplayMember = "brokzonename_Name"
        Me.n_brokzone_brokzonename_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_brokzone_brokzonename_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_brokzone_brokzonename_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_brokzone_brokzonename_UniId.ItemHeight = 13
        Me.n_brokzone_brokzonename_UniId.Location = New System.Drawing.Point(376, 8)
        Me.n_brokzone_brokzonename_UniId.Name = "n_brokzone_brokzonename_UniId"
        Me.n_brokzone_brokzonename_UniId.Size = New System.Drawing.Size(208, 21)
        Me.n_brokzone_brokzonename_UniId.TabIndex = 6
        Me.n_brokzone_brokzonename_UniId.Tag = "INPUT"
        Me.n_brokzone_brokzonename_UniId.ValueMember = "brokzonename_UniId"
        '
        'BrokerageZoneDS
        '
        Me.BrokerageZoneDS.DataSetName = "BrokerageZoneDS"
        Me.BrokerageZoneDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(232, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(144, 16)
        Me.Label14.TabIndex = 158
        Me.Label14.Text = "Partner:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(232, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 159
        Me.Label1.Text = "Jutaléksáv:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(232, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 160
        Me.Label2.Text = "Jutaléksáv megnevezés:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BrokerageZoneDA
        '
        Me.BrokerageZoneDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.BrokerageZoneDA.InsertCommand = Me.SqlInsertCommand1
        Me.BrokerageZoneDA.SelectCommand = Me.SqlSelectCommand1
        Me.BrokerageZoneDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istBrokerageZone", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("brokzone_UniId", "brokzone_UniId"), New System.Data.Common.DataColumnMapping("brokzone_SysActive", "brokzone_SysActive"), New System.Data.Common.DataColumnMapping("brokzone_client_TechId", "brokzone_client_TechId"), New System.Data.Common.DataColumnMapping("brokzone_Comission", "brokzone_Comission"), New System.Data.Common.DataColumnMapping("brokzone_brokzonename_UniId", "brokzone_brokzonename_UniId"), New System.Data.Common.DataColumnMapping("brokzonename_Name", "brokzonename_Name"), New System.Data.Common.DataColumnMapping("client_Name", "client_Name")})})
        Me.BrokerageZoneDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istBrokerageZoneSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_brokzone_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "brokzone_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istBrokerageZoneSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzone_SysActive", System.Data.SqlDbType.Bit, 1, "brokzone_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzone_client_TechId", System.Data.SqlDbType.Int, 4, "brokzone_client_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzone_Comission", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "brokzone_Comission", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzone_brokzonename_UniId", System.Data.SqlDbType.Int, 4, "brokzone_brokzonename_UniId"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istBrokerageZoneSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@client_TechId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istBrokerageZoneSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzone_SysActive", System.Data.SqlDbType.Bit, 1, "brokzone_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzone_client_TechId", System.Data.SqlDbType.Int, 4, "brokzone_client_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzone_Comission", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "brokzone_Comission", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzone_brokzonename_UniId", System.Data.SqlDbType.Int, 4, "brokzone_brokzonename_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_brokzone_UniId", System.Data.SqlDbType.Int, 4, "brokzone_UniId"))
        '
        'c_client_Name
        '
        Me.c_client_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_client_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "client_Name"))
        Me.c_client_Name.Enabled = False
        Me.c_client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_client_Name.Location = New System.Drawing.Point(376, 32)
        Me.c_client_Name.Name = "c_client_Name"
        Me.c_client_Name.Size = New System.Drawing.Size(208, 20)
        Me.c_client_Name.TabIndex = 164
        Me.c_client_Name.Text = ""
        '
        'brokzone_comission
        '
        Me.brokzone_comission.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.brokzone_comission.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "brokzone_Comission"))
        Me.brokzone_comission.DecimalPlaces = 2
        Me.brokzone_comission.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.brokzone_comission.Location = New System.Drawing.Point(376, 56)
        Me.brokzone_comission.Name = "brokzone_comission"
        Me.brokzone_comission.Size = New System.Drawing.Size(64, 20)
        Me.brokzone_comission.TabIndex = 165
        Me.brokzone_comission.Tag = "INPUT"
        Me.brokzone_comission.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(440, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 166
        Me.Label3.Text = "%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'daldelorBrokerageZone
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(594, 320)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.brokzone_comission)
        Me.Controls.Add(Me.c_client_Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.n_brokzone_brokzonename_UniId)
        Me.Controls.Add(Me.BrokerageZoneName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorBrokerageZone"
        Me.Text = "daldelorBrokerageZone"
        Me.Controls.SetChildIndex(Me.BrokerageZoneName, 0)
        Me.Controls.SetChildIndex(Me.n_brokzone_brokzonename_UniId, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.c_client_Name, 0)
        Me.Controls.SetChildIndex(Me.brokzone_comission, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrokerageZoneDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.brokzone_comission, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
