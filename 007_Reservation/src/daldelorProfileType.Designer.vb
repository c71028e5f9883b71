Imports CaltaVik
Partial Class daldelorProfileType
    Inherits DataForm
#Region " Windows Form Designer generated code "
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents ProfileTypeDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ProfileTypeDS As Reservation.ProfileTypeDS
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents profiltype_discount As System.Windows.Forms.CheckBox
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DiscountType As System.Windows.Forms.ListBox
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents c_profiletype_name As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorProfileType))
        Me.c_profiletype_name = New System.Windows.Forms.TextBox()
        Me.DiscountType = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.profiltype_discount = New System.Windows.Forms.CheckBox()
        Me.ProfileTypeDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.ProfileTypeDS = New Reservation.ProfileTypeDS()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileTypeDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.ProfileTypeDS.istProfileType
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'c_profiletype_name
        '
        Me.c_profiletype_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_profiletype_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "profiletype_Name"))
        Me.c_profiletype_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.c_profiletype_name, -226)
        Me.c_profiletype_name.Location = New System.Drawing.Point(312, 8)
        Me.c_profiletype_name.MaxLength = 50
        Me.c_profiletype_name.Name = "c_profiletype_name"
        Me.c_profiletype_name.Size = New System.Drawing.Size(208, 20)
        Me.c_profiletype_name.TabIndex = 5
        Me.c_profiletype_name.Tag = "INPUT"
        Me.c_profiletype_name.Text = ""
        '
        'DiscountType
        '
        Me.DiscountType.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DiscountType.DataSource = Me.ParentView
        Me.DiscountType.DisplayMember = "profiletype_Name"
        Me.DiscountType.Location = New System.Drawing.Point(8, 8)
        Me.DiscountType.Name = "DiscountType"
        Me.DiscountType.Size = New System.Drawing.Size(208, 303)
        Me.DiscountType.TabIndex = 4
        Me.DiscountType.Tag = "CONTROL"
        Me.DiscountType.ValueMember = "profiletype_UniId"
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(224, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Megnevezés:"
        '
        'profiltype_discount
        '
        Me.profiltype_discount.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "profiletype_Discount"))
        Me.profiltype_discount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.profiltype_discount.Location = New System.Drawing.Point(312, 32)
        Me.profiltype_discount.Name = "profiltype_discount"
        Me.profiltype_discount.Size = New System.Drawing.Size(208, 24)
        Me.profiltype_discount.TabIndex = 7
        Me.profiltype_discount.Tag = "INPUT"
        Me.profiltype_discount.Text = "Kedvezményre jogosult?"
        '
        'ProfileTypeDA
        '
        Me.ProfileTypeDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.ProfileTypeDA.InsertCommand = Me.SqlInsertCommand1
        Me.ProfileTypeDA.SelectCommand = Me.SqlSelectCommand1
        Me.ProfileTypeDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istProfileType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("profiletype_UniId", "profiletype_UniId"), New System.Data.Common.DataColumnMapping("profiletype_SysActive", "profiletype_SysActive"), New System.Data.Common.DataColumnMapping("profiletype_Name", "profiletype_Name"), New System.Data.Common.DataColumnMapping("profiletype_Discount", "profiletype_Discount")})})
        Me.ProfileTypeDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istProfileTypeSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_profiletype_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "profiletype_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istProfileTypeSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@profiletype_SysActive", System.Data.SqlDbType.Bit, 1, "profiletype_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@profiletype_Name", System.Data.SqlDbType.NVarChar, 100, "profiletype_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@profiletype_Discount", System.Data.SqlDbType.Bit, 1, "profiletype_Discount"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istProfileTypeSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istProfileTypeSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@profiletype_SysActive", System.Data.SqlDbType.Bit, 1, "profiletype_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@profiletype_Name", System.Data.SqlDbType.NVarChar, 100, "profiletype_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@profiletype_Discount", System.Data.SqlDbType.Bit, 1, "profiletype_Discount"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_profiletype_UniId", System.Data.SqlDbType.Int, 4, "profiletype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@profiletype_UniId", System.Data.SqlDbType.Int, 4, "profiletype_UniId"))
        '
        'ProfileTypeDS
        '
        Me.ProfileTypeDS.DataSetName = "ProfileTypeDS"
        Me.ProfileTypeDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'daldelorProfileType
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(526, 320)
        Me.Controls.Add(Me.profiltype_discount)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.c_profiletype_name)
        Me.Controls.Add(Me.DiscountType)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorProfileType"
        Me.Text = "daldelorProfileType"
        Me.Controls.SetChildIndex(Me.DiscountType, 0)
        Me.Controls.SetChildIndex(Me.c_profiletype_name, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.profiltype_discount, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileTypeDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
