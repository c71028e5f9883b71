Partial Class daldelorDiscountType
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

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
    Friend WithEvents DiscountTypeDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DiscountTypeDS As Reservation.DiscountTypeDS
    Friend WithEvents c_disctype_name As System.Windows.Forms.TextBox
    Friend WithEvents DiscountType As System.Windows.Forms.ListBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorDiscountType))
        Me.c_disctype_name = New System.Windows.Forms.TextBox
        Me.DiscountType = New System.Windows.Forms.ListBox
        Me.DiscountTypeDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.DiscountTypeDS = New Reservation.DiscountTypeDS
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountTypeDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.DiscountTypeDS.istDiscountType
        '
        'c_disctype_name
        '
        Me.c_disctype_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_disctype_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "disctype_Name"))
        Me.c_disctype_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_disctype_name.Location = New System.Drawing.Point(8, 320)
        Me.c_disctype_name.MaxLength = 50
        Me.c_disctype_name.Name = "c_disctype_name"
        Me.c_disctype_name.Size = New System.Drawing.Size(208, 20)
        Me.c_disctype_name.TabIndex = 3
        Me.c_disctype_name.Tag = "INPUT"
        Me.c_disctype_name.Text = ""
        '
        'DiscountType
        '
        Me.DiscountType.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DiscountType.DataSource = Me.ParentView
        Me.DiscountType.DisplayMember = "disctype_Name"
        Me.DiscountType.Location = New System.Drawing.Point(8, 8)
        Me.DiscountType.Name = "DiscountType"
        Me.DiscountType.Size = New System.Drawing.Size(208, 303)
        Me.DiscountType.TabIndex = 2
        Me.DiscountType.Tag = "CONTROL"
        Me.DiscountType.ValueMember = "disctype_UniId"
        '
        'DiscountTypeDA
        '
        Me.DiscountTypeDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.DiscountTypeDA.InsertCommand = Me.SqlInsertCommand1
        Me.DiscountTypeDA.SelectCommand = Me.SqlSelectCommand1
        Me.DiscountTypeDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istDiscountType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("disctype_UniId", "disctype_UniId"), New System.Data.Common.DataColumnMapping("disctype_SysActive", "disctype_SysActive"), New System.Data.Common.DataColumnMapping("disctype_Name", "disctype_Name")})})
        Me.DiscountTypeDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istDiscountTypeSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_disctype_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "disctype_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istDiscountTypeSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@disctype_SysActive", System.Data.SqlDbType.Bit, 1, "disctype_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@disctype_Name", System.Data.SqlDbType.NVarChar, 50, "disctype_Name"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istDiscountTypeSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istDiscountTypeSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@disctype_SysActive", System.Data.SqlDbType.Bit, 1, "disctype_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@disctype_Name", System.Data.SqlDbType.NVarChar, 50, "disctype_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_disctype_UniId", System.Data.SqlDbType.Int, 4, "disctype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@disctype_UniId", System.Data.SqlDbType.Int, 4, "disctype_UniId"))
        '
        'DiscountTypeDS
        '
        Me.DiscountTypeDS.DataSetName = "DiscountTypeDS"
        Me.DiscountTypeDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'daldelorDiscountType
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(224, 350)
        Me.Controls.Add(Me.c_disctype_name)
        Me.Controls.Add(Me.DiscountType)
        Me.Name = "daldelorDiscountType"
        Me.Text = "daldelorDiscountType"
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountTypeDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
