Partial Class daldelorTokenType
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

    Friend WithEvents TokenTypeDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TokenTypeDS1 As BRADENO.TokenTypeDS
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tokentype_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tokentype_Invoice As System.Windows.Forms.CheckBox
    Friend WithEvents tokentype_Active As System.Windows.Forms.CheckBox
    Friend WithEvents tokentype_Own As System.Windows.Forms.CheckBox
    Friend WithEvents tokentype_client_TechId As System.Windows.Forms.ComboBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorTokenType))
        Me.TokenTypeDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.TokenTypeDS1 = New BRADENO.TokenTypeDS
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tokentype_Name = New System.Windows.Forms.TextBox
        Me.tokentype_client_TechId = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tokentype_Invoice = New System.Windows.Forms.CheckBox
        Me.tokentype_Active = New System.Windows.Forms.CheckBox
        Me.tokentype_Own = New System.Windows.Forms.CheckBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokenTypeDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.TokenTypeDS1.istTokenType
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'TokenTypeDA
        '
        Me.TokenTypeDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.TokenTypeDA.InsertCommand = Me.SqlInsertCommand1
        Me.TokenTypeDA.SelectCommand = Me.SqlSelectCommand1
        Me.TokenTypeDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTokenType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("tokentype_UniId", "tokentype_UniId"), New System.Data.Common.DataColumnMapping("tokentype_SysActive", "tokentype_SysActive"), New System.Data.Common.DataColumnMapping("tokentype_client_TechId", "tokentype_client_TechId"), New System.Data.Common.DataColumnMapping("tokentype_Name", "tokentype_Name"), New System.Data.Common.DataColumnMapping("tokentype_Invoice", "tokentype_Invoice"), New System.Data.Common.DataColumnMapping("tokentype_Active", "tokentype_Active"), New System.Data.Common.DataColumnMapping("tokentype_Own", "tokentype_Own")})})
        Me.TokenTypeDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istTokenTypeSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tokentype_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tokentype_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istTokenTypeSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_SysActive", System.Data.SqlDbType.Bit, 1, "tokentype_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_client_TechId", System.Data.SqlDbType.Int, 4, "tokentype_client_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_Name", System.Data.SqlDbType.NVarChar, 50, "tokentype_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_Invoice", System.Data.SqlDbType.Bit, 1, "tokentype_Invoice"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_Active", System.Data.SqlDbType.Bit, 1, "tokentype_Active"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_Own", System.Data.SqlDbType.Bit, 1, "tokentype_Own"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istTokenTypeSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istTokenTypeSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_SysActive", System.Data.SqlDbType.Bit, 1, "tokentype_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_client_TechId", System.Data.SqlDbType.Int, 4, "tokentype_client_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_Name", System.Data.SqlDbType.NVarChar, 50, "tokentype_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_Invoice", System.Data.SqlDbType.Bit, 1, "tokentype_Invoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_Active", System.Data.SqlDbType.Bit, 1, "tokentype_Active"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_Own", System.Data.SqlDbType.Bit, 1, "tokentype_Own"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tokentype_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tokentype_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokentype_UniId", System.Data.SqlDbType.Int, 4, "tokentype_UniId"))
        '
        'TokenTypeDS1
        '
        Me.TokenTypeDS1.DataSetName = "TokenTypeDS"
        Me.TokenTypeDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ListBox1.DataSource = Me.ParentView
        Me.ListBox1.DisplayMember = "tokentype_Name"
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(184, 160)
        Me.ListBox1.TabIndex = 1
        Me.ListBox1.Tag = "CONTROL"
        Me.ListBox1.ValueMember = "tokentype_UniId"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(200, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Megnevezés:"
        '
        'tokentype_Name
        '
        Me.tokentype_Name.BackColor = System.Drawing.Color.LightYellow
        Me.tokentype_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "tokentype_Name"))
        Me.tokentype_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tokentype_Name.Location = New System.Drawing.Point(304, 8)
        Me.tokentype_Name.MaxLength = 50
        Me.tokentype_Name.Name = "tokentype_Name"
        Me.tokentype_Name.Size = New System.Drawing.Size(248, 20)
        Me.tokentype_Name.TabIndex = 3
        Me.tokentype_Name.Tag = "INPUT"
        Me.tokentype_Name.Text = "tokentype_Name"
        '
        'tokentype_client_TechId
        '
        Me.tokentype_client_TechId.BackColor = System.Drawing.Color.LightYellow
        Me.tokentype_client_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "tokentype_client_TechId"))
        Me.tokentype_client_TechId.DataSource = Me.TokenTypeDS1.istClient
        Me.tokentype_client_TechId.DisplayMember = "client_Name"
        Me.tokentype_client_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tokentype_client_TechId.Location = New System.Drawing.Point(304, 40)
        Me.tokentype_client_TechId.Name = "tokentype_client_TechId"
        Me.tokentype_client_TechId.Size = New System.Drawing.Size(248, 21)
        Me.tokentype_client_TechId.TabIndex = 4
        Me.tokentype_client_TechId.Tag = "INPUT"
        Me.tokentype_client_TechId.ValueMember = "client_TechId"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(200, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Partner:"
        '
        'tokentype_Invoice
        '
        Me.tokentype_Invoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "tokentype_Invoice"))
        Me.tokentype_Invoice.Location = New System.Drawing.Point(304, 72)
        Me.tokentype_Invoice.Name = "tokentype_Invoice"
        Me.tokentype_Invoice.Size = New System.Drawing.Size(184, 24)
        Me.tokentype_Invoice.TabIndex = 6
        Me.tokentype_Invoice.Tag = "INPUT"
        Me.tokentype_Invoice.Text = "Számlázható"
        '
        'tokentype_Active
        '
        Me.tokentype_Active.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "tokentype_Active"))
        Me.tokentype_Active.Location = New System.Drawing.Point(304, 104)
        Me.tokentype_Active.Name = "tokentype_Active"
        Me.tokentype_Active.Size = New System.Drawing.Size(184, 24)
        Me.tokentype_Active.TabIndex = 7
        Me.tokentype_Active.Tag = "INPUT"
        Me.tokentype_Active.Text = "Aktív"
        '
        'tokentype_Own
        '
        Me.tokentype_Own.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "tokentype_Own"))
        Me.tokentype_Own.Location = New System.Drawing.Point(304, 136)
        Me.tokentype_Own.Name = "tokentype_Own"
        Me.tokentype_Own.Size = New System.Drawing.Size(184, 24)
        Me.tokentype_Own.TabIndex = 8
        Me.tokentype_Own.Tag = "INPUT"
        Me.tokentype_Own.Text = "Saját"
        '
        'daldelorTokenType
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(562, 176)
        Me.Controls.Add(Me.tokentype_Own)
        Me.Controls.Add(Me.tokentype_Active)
        Me.Controls.Add(Me.tokentype_Invoice)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tokentype_client_TechId)
        Me.Controls.Add(Me.tokentype_Name)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "daldelorTokenType"
        Me.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.tokentype_Name, 0)
        Me.Controls.SetChildIndex(Me.tokentype_client_TechId, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.tokentype_Invoice, 0)
        Me.Controls.SetChildIndex(Me.tokentype_Active, 0)
        Me.Controls.SetChildIndex(Me.tokentype_Own, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokenTypeDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
