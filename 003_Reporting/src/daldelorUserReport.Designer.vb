Partial Class daldelorUserReport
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

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UserReportDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents UserReportDS1 As UserReportDS
    Friend WithEvents FavoriteTV As System.Windows.Forms.TreeView
    Friend WithEvents ReportTV As System.Windows.Forms.TreeView
    Friend WithEvents RemoveReportButton As System.Windows.Forms.Button
    Friend WithEvents AddReportButton As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorUserReport))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.FavoriteTV = New System.Windows.Forms.TreeView
        Me.RemoveReportButton = New System.Windows.Forms.Button
        Me.AddReportButton = New System.Windows.Forms.Button
        Me.ReportTV = New System.Windows.Forms.TreeView
        Me.UserReportDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.UserReportDS1 = New UserReportDS
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserReportDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.UserReportDS1.istUserReport
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(280, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Kedvenc kimutatások:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Kimutatások:"
        '
        'FavoriteTV
        '
        Me.FavoriteTV.BackColor = System.Drawing.Color.LightYellow
        Me.FavoriteTV.ImageIndex = -1
        Me.FavoriteTV.Location = New System.Drawing.Point(280, 24)
        Me.FavoriteTV.Name = "FavoriteTV"
        Me.FavoriteTV.SelectedImageIndex = -1
        Me.FavoriteTV.Size = New System.Drawing.Size(232, 320)
        Me.FavoriteTV.TabIndex = 17
        Me.FavoriteTV.Tag = ""
        '
        'RemoveReportButton
        '
        Me.RemoveReportButton.Enabled = False
        Me.RemoveReportButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RemoveReportButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RemoveReportButton.ImageIndex = 0
        Me.RemoveReportButton.ImageList = Me.ImageList1
        Me.RemoveReportButton.Location = New System.Drawing.Point(248, 168)
        Me.RemoveReportButton.Name = "RemoveReportButton"
        Me.RemoveReportButton.Size = New System.Drawing.Size(24, 56)
        Me.RemoveReportButton.TabIndex = 15
        Me.RemoveReportButton.Tag = ""
        '
        'AddReportButton
        '
        Me.AddReportButton.Enabled = False
        Me.AddReportButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddReportButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AddReportButton.ImageIndex = 1
        Me.AddReportButton.ImageList = Me.ImageList1
        Me.AddReportButton.Location = New System.Drawing.Point(248, 104)
        Me.AddReportButton.Name = "AddReportButton"
        Me.AddReportButton.Size = New System.Drawing.Size(24, 56)
        Me.AddReportButton.TabIndex = 14
        Me.AddReportButton.Tag = ""
        '
        'ReportTV
        '
        Me.ReportTV.BackColor = System.Drawing.Color.LightYellow
        Me.ReportTV.ImageIndex = -1
        Me.ReportTV.Location = New System.Drawing.Point(8, 24)
        Me.ReportTV.Name = "ReportTV"
        Me.ReportTV.SelectedImageIndex = -1
        Me.ReportTV.Size = New System.Drawing.Size(232, 320)
        Me.ReportTV.TabIndex = 13
        Me.ReportTV.Tag = ""
        '
        'UserReportDA
        '
        Me.UserReportDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.UserReportDA.InsertCommand = Me.SqlInsertCommand1
        Me.UserReportDA.SelectCommand = Me.SqlSelectCommand1
        Me.UserReportDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istUserReport", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("userrep_UniId", "userrep_UniId"), New System.Data.Common.DataColumnMapping("userrep_user_TechId", "userrep_user_TechId"), New System.Data.Common.DataColumnMapping("userrep_rep_UniId", "userrep_rep_UniId")})})
        Me.UserReportDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istUserReportSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_userrep_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "userrep_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istUserReportSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@userrep_user_TechId", System.Data.SqlDbType.Int, 4, "userrep_user_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@userrep_rep_UniId", System.Data.SqlDbType.Int, 4, "userrep_rep_UniId"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istUserReportSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@user_TechId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istUserReportSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@userrep_user_TechId", System.Data.SqlDbType.Int, 4, "userrep_user_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@userrep_rep_UniId", System.Data.SqlDbType.Int, 4, "userrep_rep_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_userrep_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "userrep_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@userrep_UniId", System.Data.SqlDbType.Int, 4, "userrep_UniId"))
        '
        'UserReportDS1
        '
        Me.UserReportDS1.DataSetName = "UserReportDS"
        Me.UserReportDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'daldelorUserReport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(522, 352)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.FavoriteTV)
        Me.Controls.Add(Me.RemoveReportButton)
        Me.Controls.Add(Me.AddReportButton)
        Me.Controls.Add(Me.ReportTV)
        Me.Name = "daldelorUserReport"
        Me.Controls.SetChildIndex(Me.ReportTV, 0)
        Me.Controls.SetChildIndex(Me.AddReportButton, 0)
        Me.Controls.SetChildIndex(Me.RemoveReportButton, 0)
        Me.Controls.SetChildIndex(Me.FavoriteTV, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserReportDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
