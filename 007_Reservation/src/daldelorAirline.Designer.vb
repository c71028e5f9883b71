Partial Class daldelorAirline
    Inherits CaltaVik.DataForm
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents AirlineDS1 As AirlineDS
    Friend WithEvents AirlineDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents airline_important As System.Windows.Forms.CheckBox
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents c_airline_QUALARACode As System.Windows.Forms.TextBox
    Friend WithEvents c_airline_BSPCode As System.Windows.Forms.TextBox
    Friend WithEvents c_airline_Name As System.Windows.Forms.TextBox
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorAirline))
        Me.c_airline_QUALARACode = New System.Windows.Forms.TextBox
        Me.c_airline_BSPCode = New System.Windows.Forms.TextBox
        Me.c_airline_Name = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.AirlineDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.AirlineDS1 = New Reservation.AirlineDS
        Me.airline_important = New System.Windows.Forms.CheckBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirlineDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.AirlineDS1.istAirline
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'c_airline_QUALARACode
        '
        Me.c_airline_QUALARACode.BackColor = System.Drawing.Color.LightYellow
        Me.c_airline_QUALARACode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "airline_QUALARACode"))
        Me.c_airline_QUALARACode.Enabled = False
        Me.c_airline_QUALARACode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_airline_QUALARACode.Location = New System.Drawing.Point(264, 72)
        Me.c_airline_QUALARACode.MaxLength = 2
        Me.c_airline_QUALARACode.Name = "c_airline_QUALARACode"
        Me.c_airline_QUALARACode.Size = New System.Drawing.Size(24, 20)
        Me.c_airline_QUALARACode.TabIndex = 14
        Me.c_airline_QUALARACode.Tag = "SEARCH"
        Me.c_airline_QUALARACode.Text = "c_airline_QUALARACode"
        '
        'c_airline_BSPCode
        '
        Me.c_airline_BSPCode.BackColor = System.Drawing.Color.LightYellow
        Me.c_airline_BSPCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "airline_BSPCode"))
        Me.c_airline_BSPCode.Enabled = False
        Me.c_airline_BSPCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_airline_BSPCode.Location = New System.Drawing.Point(264, 40)
        Me.c_airline_BSPCode.MaxLength = 3
        Me.c_airline_BSPCode.Name = "c_airline_BSPCode"
        Me.c_airline_BSPCode.Size = New System.Drawing.Size(40, 20)
        Me.c_airline_BSPCode.TabIndex = 13
        Me.c_airline_BSPCode.Tag = "SEARCH"
        Me.c_airline_BSPCode.Text = "c_airline_BSPCode"
        '
        'c_airline_Name
        '
        Me.c_airline_Name.BackColor = System.Drawing.Color.LightYellow
        Me.c_airline_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "airline_Name"))
        Me.c_airline_Name.Enabled = False
        Me.c_airline_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c_airline_Name.Location = New System.Drawing.Point(264, 8)
        Me.c_airline_Name.MaxLength = 50
        Me.c_airline_Name.Name = "c_airline_Name"
        Me.c_airline_Name.Size = New System.Drawing.Size(200, 20)
        Me.c_airline_Name.TabIndex = 12
        Me.c_airline_Name.Tag = "SEARCH"
        Me.c_airline_Name.Text = "c_airline_Name"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(192, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "QUALARA kód:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(192, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "BSP kód:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(192, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Név:"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ListBox1.DataSource = Me.ParentView
        Me.ListBox1.DisplayMember = "airline_Name"
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(176, 212)
        Me.ListBox1.TabIndex = 8
        Me.ListBox1.Tag = "CONTROL"
        Me.ListBox1.ValueMember = "airline_UniId"
        '
        'AirlineDA
        '
        Me.AirlineDA.SelectCommand = Me.SqlSelectCommand1
        Me.AirlineDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istAirline", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("airline_UniId", "airline_UniId"), New System.Data.Common.DataColumnMapping("airline_SysActive", "airline_SysActive"), New System.Data.Common.DataColumnMapping("airline_Name", "airline_Name"), New System.Data.Common.DataColumnMapping("airline_BSPCode", "airline_BSPCode"), New System.Data.Common.DataColumnMapping("airline_QUALARACode", "airline_QUALARACode"), New System.Data.Common.DataColumnMapping("airline_Important", "airline_Important")})})
        Me.AirlineDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istAirlineSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istAirlineSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airline_SysActive", System.Data.SqlDbType.Bit, 1, "airline_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airline_Name", System.Data.SqlDbType.NVarChar, 50, "airline_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airline_BSPCode", System.Data.SqlDbType.NVarChar, 3, "airline_BSPCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airline_QUALARACode", System.Data.SqlDbType.NVarChar, 2, "airline_QUALARACode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airline_Important", System.Data.SqlDbType.Bit, 1, "airline_Important"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_airline_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "airline_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@airline_UniId", System.Data.SqlDbType.Int, 4, "airline_UniId"))
        '
        'AirlineDS1
        '
        Me.AirlineDS1.DataSetName = "AirlineDS"
        Me.AirlineDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'airline_important
        '
        Me.airline_important.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "airline_Important"))
        Me.airline_important.Location = New System.Drawing.Point(192, 104)
        Me.airline_important.Name = "airline_important"
        Me.airline_important.Size = New System.Drawing.Size(64, 24)
        Me.airline_important.TabIndex = 15
        Me.airline_important.Tag = "INPUT"
        Me.airline_important.Text = "Fontos"
        '
        'daldelorAirline
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(474, 232)
        Me.Controls.Add(Me.airline_important)
        Me.Controls.Add(Me.c_airline_QUALARACode)
        Me.Controls.Add(Me.c_airline_BSPCode)
        Me.Controls.Add(Me.c_airline_Name)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "daldelorAirline"
        Me.Text = "Légitársaságok"
        Me.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.c_airline_Name, 0)
        Me.Controls.SetChildIndex(Me.c_airline_BSPCode, 0)
        Me.Controls.SetChildIndex(Me.c_airline_QUALARACode, 0)
        Me.Controls.SetChildIndex(Me.airline_important, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirlineDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
