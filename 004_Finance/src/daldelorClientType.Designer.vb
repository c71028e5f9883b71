Partial Public Class daldelorClientType
    Inherits CaltaVik.DataForm
    Friend WithEvents ClientTypeLB As System.Windows.Forms.ListBox
    Friend WithEvents c_clienttype_Name As System.Windows.Forms.TextBox
    Friend WithEvents ClientTypeDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ClientTypeDS As Finance.ClientTypeDS
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorClientType))
        Me.ClientTypeLB = New System.Windows.Forms.ListBox
        Me.c_clienttype_Name = New System.Windows.Forms.TextBox
        Me.ClientTypeDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.ClientTypeDS = New Finance.ClientTypeDS
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientTypeDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.ClientTypeDS.istClientType
        '
        'ClientTypeLB
        '
        Me.ClientTypeLB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ClientTypeLB.DataSource = Me.ParentView
        Me.ClientTypeLB.DisplayMember = "clienttype_Name"
        Me.ClientTypeLB.Location = New System.Drawing.Point(8, 6)
        Me.ClientTypeLB.Name = "ClientTypeLB"
        Me.ClientTypeLB.Size = New System.Drawing.Size(208, 316)
        Me.ClientTypeLB.TabIndex = 0
        Me.ClientTypeLB.Tag = "CONTROL"
        Me.ClientTypeLB.ValueMember = "clienttype_UniId"
        '
        'c_clienttype_Name
        '
        Me.c_clienttype_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_clienttype_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "clienttype_Name"))
        Me.c_clienttype_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconPadding(Me.c_clienttype_Name, -10)
        Me.c_clienttype_Name.Location = New System.Drawing.Point(9, 325)
        Me.c_clienttype_Name.Name = "c_clienttype_Name"
        Me.c_clienttype_Name.Size = New System.Drawing.Size(208, 20)
        Me.c_clienttype_Name.TabIndex = 1
        Me.c_clienttype_Name.Tag = "INPUT-SEARCH"
        Me.c_clienttype_Name.Text = ""
        '
        'ClientTypeDA
        '
        Me.ClientTypeDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.ClientTypeDA.InsertCommand = Me.SqlInsertCommand1
        Me.ClientTypeDA.SelectCommand = Me.SqlSelectCommand1
        Me.ClientTypeDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istClientTypeSP_Select", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("clienttype_UniId", "clienttype_UniId"), New System.Data.Common.DataColumnMapping("clienttype_SysActive", "clienttype_SysActive"), New System.Data.Common.DataColumnMapping("clienttype_Name", "clienttype_Name")})})
        Me.ClientTypeDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istClientTypeSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clienttype_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "clienttype_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istClientTypeSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clienttype_SysActive", System.Data.SqlDbType.Bit, 1, "clienttype_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clienttype_Name", System.Data.SqlDbType.NVarChar, 50, "clienttype_Name"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istClientTypeSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istClientTypeSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clienttype_SysActive", System.Data.SqlDbType.Bit, 1, "clienttype_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clienttype_Name", System.Data.SqlDbType.NVarChar, 50, "clienttype_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clienttype_UniId", System.Data.SqlDbType.Int, 4, "clienttype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clienttype_UniId", System.Data.SqlDbType.Int, 4, "clienttype_UniId"))
        '
        'ClientTypeDS
        '
        Me.ClientTypeDS.DataSetName = "ClientTypeDS"
        Me.ClientTypeDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'daldelorClientType
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(224, 351)
        Me.Controls.Add(Me.c_clienttype_Name)
        Me.Controls.Add(Me.ClientTypeLB)
        Me.Name = "daldelorClientType"
        Me.Text = "Partner típusok"
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientTypeDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
