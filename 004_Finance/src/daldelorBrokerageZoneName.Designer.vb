Partial Public Class daldelorBrokerageZoneName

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
    Friend WithEvents BrokerageZoneNameDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents c_brokzonename_name As System.Windows.Forms.TextBox
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents BrokerageZoneNameDS As Finance.BrokerageZoneNameDS
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorBrokerageZoneName))
        Me.BrokerageZoneName = New System.Windows.Forms.ListBox()
        Me.c_brokzonename_name = New System.Windows.Forms.TextBox()
        Me.BrokerageZoneNameDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.BrokerageZoneNameDS = New Finance.BrokerageZoneNameDS()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrokerageZoneNameDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.BrokerageZoneNameDS.istBrokerageZoneName
        '
        'BrokerageZoneName
        '
        Me.BrokerageZoneName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BrokerageZoneName.DataSource = Me.ParentView
        Me.BrokerageZoneName.DisplayMember = "brokzonename_Name"
        Me.BrokerageZoneName.Location = New System.Drawing.Point(8, 8)
        Me.BrokerageZoneName.Name = "BrokerageZoneName"
        Me.BrokerageZoneName.Size = New System.Drawing.Size(208, 303)
        Me.BrokerageZoneName.TabIndex = 0
        Me.BrokerageZoneName.Tag = "CONTROL"
        Me.BrokerageZoneName.ValueMember = "brokzonename_UniId"
        '
        'c_brokzonename_name
        '
        Me.c_brokzonename_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_brokzonename_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "brokzonename_Name"))
        Me.c_brokzonename_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_brokzonename_name.Location = New System.Drawing.Point(8, 320)
        Me.c_brokzonename_name.MaxLength = 50
        Me.c_brokzonename_name.Name = "c_brokzonename_name"
        Me.c_brokzonename_name.Size = New System.Drawing.Size(208, 20)
        Me.c_brokzonename_name.TabIndex = 1
        Me.c_brokzonename_name.Tag = "INPUT"
        Me.c_brokzonename_name.Text = ""
        '
        'BrokerageZoneNameDA
        '
        Me.BrokerageZoneNameDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.BrokerageZoneNameDA.InsertCommand = Me.SqlInsertCommand1
        Me.BrokerageZoneNameDA.SelectCommand = Me.SqlSelectCommand1
        Me.BrokerageZoneNameDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istBrokerageZoneNameSP", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("brokzonename_UniId", "brokzonename_UniId"), New System.Data.Common.DataColumnMapping("brokzonename_SysActive", "brokzonename_SysActive"), New System.Data.Common.DataColumnMapping("brokzonename_Name", "brokzonename_Name")})})
        Me.BrokerageZoneNameDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istBrokerageZoneNameSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_brokzonename_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "brokzonename_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istBrokerageZoneNameSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzonename_SysActive", System.Data.SqlDbType.Bit, 1, "brokzonename_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzonename_Name", System.Data.SqlDbType.NVarChar, 50, "brokzonename_Name"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istBrokerageZoneNameSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istBrokerageZoneNameSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzonename_SysActive", System.Data.SqlDbType.Bit, 1, "brokzonename_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzonename_Name", System.Data.SqlDbType.NVarChar, 50, "brokzonename_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_brokzonename_UniId", System.Data.SqlDbType.Int, 4, "brokzonename_uniid"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@brokzonename_UniId", System.Data.SqlDbType.Int, 4, "brokzonename_UniId"))
        '
        'BrokerageZoneNameDS
        '
        Me.BrokerageZoneNameDS.DataSetName = "BrokerageZoneNameDS"
        Me.BrokerageZoneNameDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'daldelorBrokerageZoneName
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(224, 350)
        Me.Controls.Add(Me.c_brokzonename_name)
        Me.Controls.Add(Me.BrokerageZoneName)
        Me.Name = "daldelorBrokerageZoneName"
        Me.Text = "daldelorBrokerageZoneName"
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrokerageZoneNameDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
