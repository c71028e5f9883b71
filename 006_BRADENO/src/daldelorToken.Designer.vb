Partial Class daldelorToken
    Inherits CaltaVik.DataForm

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TokenDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TokenDetailDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TokenDS1 As BRADENO.TokenDS
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents token_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DetailGrid As System.Windows.Forms.DataGrid
    Friend WithEvents DetailStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents c_Number As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents c_Code As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents c_Price As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents c_Validity As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents c_Status As CaltaVik.DataGridComboBoxColumn
    Friend WithEvents c_ReservationNumber As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents c_Comment As System.Windows.Forms.DataGridTextBoxColumn
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorToken))
        Me.TokenDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.TokenDetailDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.TokenDS1 = New BRADENO.TokenDS
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.token_Name = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.DetailGrid = New System.Windows.Forms.DataGrid
        Me.DetailStyle = New System.Windows.Forms.DataGridTableStyle
        Me.c_Number = New System.Windows.Forms.DataGridTextBoxColumn
        Me.c_Code = New System.Windows.Forms.DataGridTextBoxColumn
        Me.c_Price = New System.Windows.Forms.DataGridTextBoxColumn
        Me.c_Validity = New System.Windows.Forms.DataGridTextBoxColumn
        Me.c_Status = New CaltaVik.DataGridComboBoxColumn
        Me.c_ReservationNumber = New System.Windows.Forms.DataGridTextBoxColumn
        Me.c_Comment = New System.Windows.Forms.DataGridTextBoxColumn
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.TokenDS1.istToken
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'TokenDA
        '
        Me.TokenDA.SelectCommand = Me.SqlSelectCommand1
        Me.TokenDA.InsertCommand = Me.SqlInsertCommand1
        Me.TokenDA.UpdateCommand = Me.SqlUpdateCommand1
        Me.TokenDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istToken")})
        Me.SqlSelectCommand1.CommandText = "SELECT token_UniId, token_Name, token_cashrec_UniId, token_inv_UniId FROM istToken"
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.CommandText = "INSERT INTO istToken (token_Name, token_cashrec_UniId, token_inv_UniId) VALUES (@token_Name, 0, 0); " & _
            "SELECT token_UniId, token_Name, token_cashrec_UniId, token_inv_UniId FROM istToken WHERE token_UniId = SCOPE_IDENTITY()"
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@token_Name", System.Data.SqlDbType.NVarChar, 200, "token_Name"))
        Me.SqlUpdateCommand1.CommandText = "UPDATE istToken SET token_Name = @token_Name WHERE token_UniId = @Original_token_UniId"
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@token_Name", System.Data.SqlDbType.NVarChar, 200, "token_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_token_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "token_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'TokenDetailDA
        '
        Me.TokenDetailDA.SelectCommand = Me.SqlSelectCommand2
        Me.TokenDetailDA.InsertCommand = Me.SqlInsertCommand2
        Me.TokenDetailDA.UpdateCommand = Me.SqlUpdateCommand2
        Me.TokenDetailDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.TokenDetailDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTokenDetail")})
        Me.SqlSelectCommand2.CommandText = "SELECT tokendet_UniId, tokendet_token_UniId, tokendet_office_TechId, tokendet_Number, tokendet_Code, tokendet_Price, tokendet_Sheet, " & _
            "tokendet_Validity, tokendet_ReservationNumber, tokendet_PayDate, tokendet_tokenstat_UniId, tokendet_Comment " & _
            "FROM istTokenDetail WHERE tokendet_token_UniId = @tokendet_token_UniId ORDER BY tokendet_Number"
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokendet_token_UniId", System.Data.SqlDbType.Int, 4))
        Me.SqlInsertCommand2.CommandText = "INSERT INTO istTokenDetail (tokendet_token_UniId, tokendet_office_TechId, tokendet_Number, tokendet_Code, tokendet_Price, tokendet_Sheet, " & _
            "tokendet_Validity, tokendet_ReservationNumber, tokendet_tokenstat_UniId, tokendet_Comment) VALUES (@tokendet_token_UniId, @tokendet_office_TechId, " & _
            "@tokendet_Number, @tokendet_Code, @tokendet_Price, @tokendet_Sheet, @tokendet_Validity, @tokendet_ReservationNumber, @tokendet_tokenstat_UniId, @tokendet_Comment); " & _
            "SELECT tokendet_UniId, tokendet_PayDate FROM istTokenDetail WHERE tokendet_UniId = SCOPE_IDENTITY()"
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.CommandText = "UPDATE istTokenDetail SET tokendet_office_TechId = @tokendet_office_TechId, tokendet_Number = @tokendet_Number, " & _
            "tokendet_Code = @tokendet_Code, tokendet_Price = @tokendet_Price, tokendet_Sheet = @tokendet_Sheet, tokendet_Validity = @tokendet_Validity, " & _
            "tokendet_ReservationNumber = @tokendet_ReservationNumber, tokendet_tokenstat_UniId = @tokendet_tokenstat_UniId, tokendet_Comment = @tokendet_Comment " & _
            "WHERE tokendet_UniId = @Original_tokendet_UniId"
        Me.SqlUpdateCommand2.Connection = Me.Connection
        For Each cmd As System.Data.SqlClient.SqlCommand In New System.Data.SqlClient.SqlCommand() {Me.SqlInsertCommand2, Me.SqlUpdateCommand2}
            If cmd Is Me.SqlInsertCommand2 Then cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokendet_token_UniId", System.Data.SqlDbType.Int, 4, "tokendet_token_UniId"))
            cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokendet_office_TechId", System.Data.SqlDbType.Int, 4, "tokendet_office_TechId"))
            cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokendet_Number", System.Data.SqlDbType.NVarChar, 50, "tokendet_Number"))
            cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokendet_Code", System.Data.SqlDbType.NVarChar, 50, "tokendet_Code"))
            cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokendet_Price", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "tokendet_Price", System.Data.DataRowVersion.Current, Nothing))
            cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokendet_Sheet", System.Data.SqlDbType.Int, 4, "tokendet_Sheet"))
            cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokendet_Validity", System.Data.SqlDbType.DateTime, 8, "tokendet_Validity"))
            cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokendet_ReservationNumber", System.Data.SqlDbType.NVarChar, 50, "tokendet_ReservationNumber"))
            cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokendet_tokenstat_UniId", System.Data.SqlDbType.Int, 4, "tokendet_tokenstat_UniId"))
            cmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tokendet_Comment", System.Data.SqlDbType.NVarChar, 500, "tokendet_Comment"))
        Next
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tokendet_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tokendet_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand2.CommandText = "DELETE FROM istTokenDetail WHERE tokendet_UniId = @Original_tokendet_UniId"
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tokendet_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tokendet_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'TokenDS1
        '
        Me.TokenDS1.DataSetName = "TokenDS"
        Me.TokenDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.ParentView
        Me.ListBox1.DisplayMember = "token_Name"
        Me.ListBox1.ValueMember = "token_UniId"
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(200, 316)
        Me.ListBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(216, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Megnevezés:"
        '
        'token_Name
        '
        Me.token_Name.BackColor = System.Drawing.Color.LightYellow
        Me.token_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "token_Name"))
        Me.token_Name.Enabled = False
        Me.token_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.token_Name.Location = New System.Drawing.Point(304, 8)
        Me.token_Name.MaxLength = 200
        Me.token_Name.Name = "token_Name"
        Me.token_Name.Size = New System.Drawing.Size(360, 20)
        Me.token_Name.TabIndex = 2
        Me.token_Name.Tag = "INPUT"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(216, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Utalványok:"
        '
        'DetailGrid
        '
        Me.DetailGrid.CaptionVisible = False
        Me.DetailGrid.DataMember = ""
        Me.DetailGrid.DataSource = Me.TokenDS1.istTokenDetail
        Me.DetailGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DetailGrid.Location = New System.Drawing.Point(216, 56)
        Me.DetailGrid.Name = "DetailGrid"
        Me.DetailGrid.ReadOnly = True
        Me.DetailGrid.Size = New System.Drawing.Size(560, 268)
        Me.DetailGrid.TabIndex = 4
        Me.DetailGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DetailStyle})
        '
        'DetailStyle
        '
        Me.DetailStyle.DataGrid = Me.DetailGrid
        Me.DetailStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.c_Number, Me.c_Code, Me.c_Price, Me.c_Validity, Me.c_Status, Me.c_ReservationNumber, Me.c_Comment})
        Me.DetailStyle.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DetailStyle.MappingName = "istTokenDetail"
        Me.c_Number.HeaderText = "Sorszám"
        Me.c_Number.MappingName = "tokendet_Number"
        Me.c_Number.NullText = ""
        Me.c_Number.Width = 80
        Me.c_Code.HeaderText = "Kód"
        Me.c_Code.MappingName = "tokendet_Code"
        Me.c_Code.NullText = ""
        Me.c_Code.Width = 60
        Me.c_Price.Format = "N0"
        Me.c_Price.HeaderText = "Érték"
        Me.c_Price.MappingName = "tokendet_Price"
        Me.c_Price.Width = 70
        Me.c_Validity.Format = "yyyy.MM.dd"
        Me.c_Validity.HeaderText = "Érvényes"
        Me.c_Validity.MappingName = "tokendet_Validity"
        Me.c_Validity.Width = 75
        Me.c_Status.DataSource = Me.TokenDS1.istTokenStatus
        Me.c_Status.DisplayMember = "tokenstat_Name"
        Me.c_Status.ValueMember = "tokenstat_UniId"
        Me.c_Status.HeaderText = "Állapot"
        Me.c_Status.MappingName = "tokendet_tokenstat_UniId"
        Me.c_Status.Width = 90
        Me.c_ReservationNumber.HeaderText = "Foglalás"
        Me.c_ReservationNumber.MappingName = "tokendet_ReservationNumber"
        Me.c_ReservationNumber.NullText = ""
        Me.c_ReservationNumber.Width = 70
        Me.c_Comment.HeaderText = "Megjegyzés"
        Me.c_Comment.MappingName = "tokendet_Comment"
        Me.c_Comment.NullText = ""
        Me.c_Comment.Width = 110
        '
        'daldelorToken
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(784, 333)
        Me.Controls.Add(Me.DetailGrid)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.token_Name)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "daldelorToken"
        Me.Text = "Utazási utalvány"
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
