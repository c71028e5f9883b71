<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorTransportGroup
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
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TransportLineGroupDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents TransportGroupDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents TransCont_AddNewBTN As System.Windows.Forms.Button
    Friend WithEvents TransCont_DeleteBTN As System.Windows.Forms.Button
    Friend WithEvents TransContGrid As System.Windows.Forms.DataGrid
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TransportGroupDS As Reservation.TransportGroup
    Friend WithEvents TransportLineGroupView As System.Data.DataView
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridBoolColumn1 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents c_transgroup_Name As System.Windows.Forms.TextBox
    Friend WithEvents MoveDownBTN As System.Windows.Forms.Button
    Friend WithEvents MoveUpBTN As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorTransportGroup))
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.c_transgroup_Name = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TransportLineGroupDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.TransportGroupDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.TransCont_AddNewBTN = New System.Windows.Forms.Button
        Me.TransCont_DeleteBTN = New System.Windows.Forms.Button
        Me.TransContGrid = New System.Windows.Forms.DataGrid
        Me.TransportLineGroupView = New System.Data.DataView
        Me.TransportGroupDS = New Reservation.TransportGroup
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.MoveDownBTN = New System.Windows.Forms.Button
        Me.MoveUpBTN = New System.Windows.Forms.Button
        Me.ListBox2 = New System.Windows.Forms.ListBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransContGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransportLineGroupView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransportGroupDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.TransportGroupDS.istTransportGroup
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ListBox1.DataSource = Me.ParentView
        Me.ListBox1.DisplayMember = "transgroup_Name"
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(264, 446)
        Me.ListBox1.TabIndex = 1
        Me.ListBox1.Tag = "CONTROL"
        Me.ListBox1.ValueMember = "transgroup_UniId"
        '
        'c_transgroup_Name
        '
        Me.c_transgroup_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_transgroup_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "transgroup_Name"))
        Me.c_transgroup_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_transgroup_Name.Location = New System.Drawing.Point(336, 8)
        Me.c_transgroup_Name.Name = "c_transgroup_Name"
        Me.c_transgroup_Name.Size = New System.Drawing.Size(360, 20)
        Me.c_transgroup_Name.TabIndex = 2
        Me.c_transgroup_Name.Tag = "INPUT"
        Me.c_transgroup_Name.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(288, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Név:"
        '
        'TransportLineGroupDA
        '
        Me.TransportLineGroupDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.TransportLineGroupDA.InsertCommand = Me.SqlInsertCommand1
        Me.TransportLineGroupDA.SelectCommand = Me.SqlSelectCommand1
        Me.TransportLineGroupDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTransportLineGroup", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("translinegroup_UniId", "translinegroup_UniId"), New System.Data.Common.DataColumnMapping("translinegroup_SysActive", "translinegroup_SysActive"), New System.Data.Common.DataColumnMapping("translinegroup_transline_UniId", "translinegroup_transline_UniId"), New System.Data.Common.DataColumnMapping("translinegroup_transgroup_UniId", "translinegroup_transgroup_UniId")})})
        Me.TransportLineGroupDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istTransportLineGroupSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_translinegroup_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "translinegroup_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istTransportLineGroupSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@translinegroup_SysActive", System.Data.SqlDbType.Bit, 1, "translinegroup_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@translinegroup_transline_UniId", System.Data.SqlDbType.Int, 4, "translinegroup_transline_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@translinegroup_transgroup_UniId", System.Data.SqlDbType.Int, 4, "translinegroup_transgroup_UniId"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istTransportLineGroupSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@translinegroup_transgroup_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istTransportLineGroupSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@translinegroup_SysActive", System.Data.SqlDbType.Bit, 1, "translinegroup_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@translinegroup_transline_UniId", System.Data.SqlDbType.Int, 4, "translinegroup_transline_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@translinegroup_transgroup_UniId", System.Data.SqlDbType.Int, 4, "translinegroup_transgroup_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_translinegroup_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "translinegroup_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@translinegroup_UniId", System.Data.SqlDbType.Int, 4, "translinegroup_UniId"))
        '
        'TransportGroupDA
        '
        Me.TransportGroupDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.TransportGroupDA.InsertCommand = Me.SqlInsertCommand2
        Me.TransportGroupDA.SelectCommand = Me.SqlSelectCommand2
        Me.TransportGroupDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTransportGroup", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("transgroup_UniId", "transgroup_UniId"), New System.Data.Common.DataColumnMapping("transgroup_SysActive", "transgroup_SysActive"), New System.Data.Common.DataColumnMapping("transgroup_Name", "transgroup_Name")})})
        Me.TransportGroupDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "[istTransportGroupSP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transgroup_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transgroup_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "[istTransportGroupSP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transgroup_SysActive", System.Data.SqlDbType.Bit, 1, "transgroup_SysActive"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transgroup_Name", System.Data.SqlDbType.VarChar, 200, "transgroup_Name"))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istTransportGroupSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "[istTransportGroupSP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transgroup_SysActive", System.Data.SqlDbType.Bit, 1, "transgroup_SysActive"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transgroup_Name", System.Data.SqlDbType.VarChar, 200, "transgroup_Name"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transgroup_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transgroup_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transgroup_UniId", System.Data.SqlDbType.Int, 4, "transgroup_UniId"))
        '
        'TransCont_AddNewBTN
        '
        Me.TransCont_AddNewBTN.Enabled = False
        Me.TransCont_AddNewBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TransCont_AddNewBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TransCont_AddNewBTN.ImageIndex = 0
        Me.TransCont_AddNewBTN.ImageList = Me.ImageList
        Me.TransCont_AddNewBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TransCont_AddNewBTN.Location = New System.Drawing.Point(512, 432)
        Me.TransCont_AddNewBTN.Name = "TransCont_AddNewBTN"
        Me.TransCont_AddNewBTN.Size = New System.Drawing.Size(88, 24)
        Me.TransCont_AddNewBTN.TabIndex = 15
        Me.TransCont_AddNewBTN.Tag = "INPUT"
        Me.TransCont_AddNewBTN.Text = "     Hozzáadás"
        '
        'TransCont_DeleteBTN
        '
        Me.TransCont_DeleteBTN.Enabled = False
        Me.TransCont_DeleteBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TransCont_DeleteBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TransCont_DeleteBTN.ImageIndex = 2
        Me.TransCont_DeleteBTN.ImageList = Me.ImageList
        Me.TransCont_DeleteBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TransCont_DeleteBTN.Location = New System.Drawing.Point(608, 432)
        Me.TransCont_DeleteBTN.Name = "TransCont_DeleteBTN"
        Me.TransCont_DeleteBTN.Size = New System.Drawing.Size(88, 24)
        Me.TransCont_DeleteBTN.TabIndex = 16
        Me.TransCont_DeleteBTN.Tag = "INPUT"
        Me.TransCont_DeleteBTN.Text = "    Törlés"
        '
        'TransContGrid
        '
        Me.TransContGrid.AllowNavigation = False
        Me.TransContGrid.AllowSorting = False
        Me.TransContGrid.CaptionFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TransContGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TransContGrid.CaptionText = "Közlekedési járatok:"
        Me.TransContGrid.DataMember = ""
        Me.TransContGrid.DataSource = Me.TransportLineGroupView
        Me.TransContGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.TransContGrid.Location = New System.Drawing.Point(336, 32)
        Me.TransContGrid.Name = "TransContGrid"
        Me.TransContGrid.ParentRowsVisible = False
        Me.TransContGrid.PreferredColumnWidth = 100
        Me.TransContGrid.ReadOnly = True
        Me.TransContGrid.RowHeaderWidth = 15
        Me.TransContGrid.Size = New System.Drawing.Size(360, 392)
        Me.TransContGrid.TabIndex = 14
        Me.TransContGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.TransContGrid.Tag = ""
        '
        'TransportLineGroupView
        '
        Me.TransportLineGroupView.Sort = "translinegroup_Number, translinegroup_OrderNumber"
        Me.TransportLineGroupView.Table = Me.TransportGroupDS.istTransportLineGroup
        '
        'TransportGroupDS
        '
        Me.TransportGroupDS.DataSetName = "TransportGroupDS"
        Me.TransportGroupDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle1.DataGrid = Me.TransContGrid
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn3, Me.DataGridBoolColumn1})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "istTransportLineGroup"
        Me.DataGridTableStyle1.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Járatszám"
        Me.DataGridTextBoxColumn1.MappingName = "transline_Number"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.Width = 195
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Eszköz"
        Me.DataGridTextBoxColumn3.MappingName = "transtype_Name"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.Width = 90
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.FalseValue = False
        Me.DataGridBoolColumn1.HeaderText = "Aktív"
        Me.DataGridBoolColumn1.MappingName = "transline_Active"
        Me.DataGridBoolColumn1.NullText = ""
        Me.DataGridBoolColumn1.NullValue = resources.GetObject("DataGridBoolColumn1.NullValue")
        Me.DataGridBoolColumn1.TrueValue = True
        Me.DataGridBoolColumn1.Width = 40
        '
        'MoveDownBTN
        '
        Me.MoveDownBTN.Enabled = False
        Me.MoveDownBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MoveDownBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MoveDownBTN.ImageIndex = 13
        Me.MoveDownBTN.ImageList = Me.ImageList
        Me.MoveDownBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MoveDownBTN.Location = New System.Drawing.Point(304, 88)
        Me.MoveDownBTN.Name = "MoveDownBTN"
        Me.MoveDownBTN.Size = New System.Drawing.Size(26, 26)
        Me.MoveDownBTN.TabIndex = 191
        Me.MoveDownBTN.Tag = "INPUT"
        Me.MoveDownBTN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MoveDownBTN.Visible = False
        '
        'MoveUpBTN
        '
        Me.MoveUpBTN.Enabled = False
        Me.MoveUpBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MoveUpBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MoveUpBTN.ImageIndex = 21
        Me.MoveUpBTN.ImageList = Me.ImageList
        Me.MoveUpBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MoveUpBTN.Location = New System.Drawing.Point(304, 56)
        Me.MoveUpBTN.Name = "MoveUpBTN"
        Me.MoveUpBTN.Size = New System.Drawing.Size(26, 26)
        Me.MoveUpBTN.TabIndex = 190
        Me.MoveUpBTN.Tag = "INPUT"
        Me.MoveUpBTN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MoveUpBTN.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ListBox2.DataSource = Me.TransportLineGroupView
        Me.ListBox2.DisplayMember = "translinegroup_Number"
        Me.ListBox2.Location = New System.Drawing.Point(704, 8)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(184, 420)
        Me.ListBox2.TabIndex = 192
        Me.ListBox2.ValueMember = "translinegroup_UniId"
        '
        'daldelorTransportGroup
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(704, 463)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.MoveDownBTN)
        Me.Controls.Add(Me.MoveUpBTN)
        Me.Controls.Add(Me.TransCont_AddNewBTN)
        Me.Controls.Add(Me.TransCont_DeleteBTN)
        Me.Controls.Add(Me.TransContGrid)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.c_transgroup_Name)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "daldelorTransportGroup"
        Me.Text = "Közlekedési csoportok"
        Me.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.Controls.SetChildIndex(Me.c_transgroup_Name, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.TransContGrid, 0)
        Me.Controls.SetChildIndex(Me.TransCont_DeleteBTN, 0)
        Me.Controls.SetChildIndex(Me.TransCont_AddNewBTN, 0)
        Me.Controls.SetChildIndex(Me.MoveUpBTN, 0)
        Me.Controls.SetChildIndex(Me.MoveDownBTN, 0)
        Me.Controls.SetChildIndex(Me.ListBox2, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransContGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransportLineGroupView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransportGroupDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
