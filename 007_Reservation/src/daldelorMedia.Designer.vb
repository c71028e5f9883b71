Partial Class daldelorMedia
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

    Friend WithEvents MediaDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents MediaDS As Reservation.MediaDS
    Friend WithEvents c_media_Name As System.Windows.Forms.TextBox
    Friend WithEvents Media As System.Windows.Forms.ListBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorMedia))
        Me.c_media_Name = New System.Windows.Forms.TextBox
        Me.Media = New System.Windows.Forms.ListBox
        Me.MediaDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.MediaDS = New Reservation.MediaDS
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MediaDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.MediaDS.istMedia
        '
        'c_media_Name
        '
        Me.c_media_Name.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_media_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "media_Name"))
        Me.c_media_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_media_Name.Location = New System.Drawing.Point(8, 320)
        Me.c_media_Name.MaxLength = 50
        Me.c_media_Name.Name = "c_media_Name"
        Me.c_media_Name.Size = New System.Drawing.Size(208, 20)
        Me.c_media_Name.TabIndex = 5
        Me.c_media_Name.Tag = "INPUT"
        Me.c_media_Name.Text = ""
        '
        'Media
        '
        Me.Media.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.Media.DataSource = Me.ParentView
        Me.Media.DisplayMember = "media_Name"
        Me.Media.Location = New System.Drawing.Point(8, 8)
        Me.Media.Name = "Media"
        Me.Media.Size = New System.Drawing.Size(208, 303)
        Me.Media.TabIndex = 4
        Me.Media.Tag = "CONTROL"
        Me.Media.ValueMember = "media_UniId"
        '
        'MediaDA
        '
        Me.MediaDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.MediaDA.InsertCommand = Me.SqlInsertCommand1
        Me.MediaDA.SelectCommand = Me.SqlSelectCommand1
        Me.MediaDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istMedia", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("media_UniId", "media_UniId"), New System.Data.Common.DataColumnMapping("media_SysActive", "media_SysActive"), New System.Data.Common.DataColumnMapping("media_Name", "media_Name")})})
        Me.MediaDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istMediaSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_media_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "media_UniId", System.Data.DataRowVersion.Original, "media_UniId"))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istMediaSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@media_SysActive", System.Data.SqlDbType.Bit, 1, "media_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@media_Name", System.Data.SqlDbType.NVarChar, 50, "media_Name"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istMediaSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istMediaSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@media_SysActive", System.Data.SqlDbType.Bit, 1, "media_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@media_Name", System.Data.SqlDbType.NVarChar, 50, "media_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_media_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "media_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@media_UniId", System.Data.SqlDbType.Int, 4, "media_UniId"))
        '
        'MediaDS
        '
        Me.MediaDS.DataSetName = "MediaDS"
        Me.MediaDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'daldelorMedia
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(224, 350)
        Me.Controls.Add(Me.c_media_Name)
        Me.Controls.Add(Me.Media)
        Me.Name = "daldelorMedia"
        Me.Text = "daldelorMedia"
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MediaDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
