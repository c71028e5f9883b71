Partial Class daldelorTravelCondition
    Inherits CaltaVik.DataForm
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents c_travcond_Name As System.Windows.Forms.TextBox
    Friend WithEvents TravelConditionDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TravelConditionDS As Reservation.TravelConditionDS
    Friend WithEvents c_travcond_TravelCondition1 As System.Windows.Forms.RichTextBox
    Friend WithEvents c_travcond_CancelCondition1 As System.Windows.Forms.RichTextBox

#Region " Windows Form Designer generated code "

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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorTravelCondition))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.c_travcond_Name = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.c_travcond_TravelCondition1 = New System.Windows.Forms.RichTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.c_travcond_CancelCondition1 = New System.Windows.Forms.RichTextBox()
        Me.TravelConditionDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.TravelConditionDS = New Reservation.TravelConditionDS()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.TravelConditionDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.TravelConditionDS.istTravelCondition
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.[NoControl]
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Megnevezés:"
        '
        'c_travcond_Name
        '
        Me.c_travcond_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_travcond_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "travcond_Name"))
        Me.c_travcond_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_travcond_Name.Location = New System.Drawing.Point(80, 8)
        Me.c_travcond_Name.Name = "c_travcond_Name"
        Me.c_travcond_Name.Size = New System.Drawing.Size(376, 20)
        Me.c_travcond_Name.TabIndex = 2
        Me.c_travcond_Name.Tag = "INPUT"
        Me.c_travcond_Name.Text = ""
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ItemSize = New System.Drawing.Size(93, 18)
        Me.TabControl1.Location = New System.Drawing.Point(8, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(448, 400)
        Me.TabControl1.TabIndex = 3
        Me.TabControl1.Tag = "CONTAINER"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.c_travcond_TravelCondition1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(440, 374)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "CONTAINER"
        Me.TabPage1.Text = "Utazási feltételek"
        '
        'c_travcond_TravelCondition1
        '
        Me.c_travcond_TravelCondition1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_travcond_TravelCondition1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "travcond_TravelCondition"))
        Me.c_travcond_TravelCondition1.Location = New System.Drawing.Point(8, 8)
        Me.c_travcond_TravelCondition1.Name = "c_travcond_TravelCondition1"
        Me.c_travcond_TravelCondition1.Size = New System.Drawing.Size(424, 360)
        Me.c_travcond_TravelCondition1.TabIndex = 1
        Me.c_travcond_TravelCondition1.Tag = "INPUT"
        Me.c_travcond_TravelCondition1.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.c_travcond_CancelCondition1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(440, 374)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "CONTAINER"
        Me.TabPage2.Text = "Útlemondási feltételek"
        '
        'c_travcond_CancelCondition1
        '
        Me.c_travcond_CancelCondition1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_travcond_CancelCondition1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "travcond_CancelCondition"))
        Me.c_travcond_CancelCondition1.Location = New System.Drawing.Point(8, 8)
        Me.c_travcond_CancelCondition1.Name = "c_travcond_CancelCondition1"
        Me.c_travcond_CancelCondition1.Size = New System.Drawing.Size(424, 360)
        Me.c_travcond_CancelCondition1.TabIndex = 2
        Me.c_travcond_CancelCondition1.Tag = "INPUT"
        Me.c_travcond_CancelCondition1.Text = ""
        '
        'TravelConditionDA
        '
        Me.TravelConditionDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.TravelConditionDA.InsertCommand = Me.SqlInsertCommand1
        Me.TravelConditionDA.SelectCommand = Me.SqlSelectCommand1
        Me.TravelConditionDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTravelCondition", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("travcond_UniId", "travcond_UniId"), New System.Data.Common.DataColumnMapping("travcond_SysActive", "travcond_SysActive"), New System.Data.Common.DataColumnMapping("travcond_Name", "travcond_Name"), New System.Data.Common.DataColumnMapping("travcond_TravelCondition", "travcond_TravelCondition"), New System.Data.Common.DataColumnMapping("travcond_CancelCondition", "travcond_CancelCondition")})})
        Me.TravelConditionDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istTravelConditionSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_travcond_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "travcond_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istTravelConditionSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@travcond_SysActive", System.Data.SqlDbType.Bit, 1, "travcond_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@travcond_Name", System.Data.SqlDbType.NVarChar, 50, "travcond_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@travcond_TravelCondition", System.Data.SqlDbType.NVarChar, 1073741823, "travcond_TravelCondition"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@travcond_CancelCondition", System.Data.SqlDbType.NVarChar, 1073741823, "travcond_CancelCondition"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istTravelConditionSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istTravelConditionSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@travcond_SysActive", System.Data.SqlDbType.Bit, 1, "travcond_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@travcond_Name", System.Data.SqlDbType.NVarChar, 50, "travcond_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@travcond_TravelCondition", System.Data.SqlDbType.NVarChar, 1073741823, "travcond_TravelCondition"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@travcond_CancelCondition", System.Data.SqlDbType.NVarChar, 1073741823, "travcond_CancelCondition"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_travcond_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "travcond_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@travcond_UniId", System.Data.SqlDbType.Int, 4, "travcond_UniId"))
        '
        'TravelConditionDS
        '
        Me.TravelConditionDS.DataSetName = "TravelConditionDS"
        Me.TravelConditionDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'daldelorTravelCondition
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(466, 447)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.c_travcond_Name)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorTravelCondition"
        Me.Text = "Utazási, útlemondási feltételek"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.c_travcond_Name, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.TravelConditionDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
