Partial Class daldelorInsuranceFromReservation
    Inherits CaltaVik.DataForm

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

    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents PassangerGrid As System.Windows.Forms.DataGrid
    Friend WithEvents ReservationPassengerDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents InsuranceFromReservationDS2 As Insurance.InsuranceFromReservationDS
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridBoolColumn1 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridBoolColumn2 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents CompanyView As System.Data.DataView
    Friend WithEvents ProductView As System.Data.DataView
    Friend WithEvents CompanyBox As System.Windows.Forms.ComboBox
    Friend WithEvents ProductBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OnePolicy As System.Windows.Forms.RadioButton
    Friend WithEvents SeparatePolicy As System.Windows.Forms.RadioButton
    Friend WithEvents SelectAllButton As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorInsuranceFromReservation))
        Me.PassangerGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridBoolColumn2 = New System.Windows.Forms.DataGridBoolColumn
        Me.NextButton = New System.Windows.Forms.Button
        Me.BackButton = New System.Windows.Forms.Button
        Me.ReservationPassengerDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.InsuranceFromReservationDS2 = New Insurance.InsuranceFromReservationDS
        Me.CompanyView = New System.Data.DataView
        Me.ProductView = New System.Data.DataView
        Me.CompanyBox = New System.Windows.Forms.ComboBox
        Me.ProductBox = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SeparatePolicy = New System.Windows.Forms.RadioButton
        Me.OnePolicy = New System.Windows.Forms.RadioButton
        Me.SelectAllButton = New System.Windows.Forms.Button
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PassangerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsuranceFromReservationDS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.AllowDelete = False
        Me.ParentView.AllowNew = False
        Me.ParentView.RowFilter = "(ins_UniId IS NULL OR ins_Price=0)"
        Me.ParentView.Table = Me.InsuranceFromReservationDS2.istReservationPassenger
        '
        'PassangerGrid
        '
        Me.PassangerGrid.BackColor = System.Drawing.Color.LightYellow
        Me.PassangerGrid.CaptionText = "Utasok kiválasztása"
        Me.PassangerGrid.DataMember = ""
        Me.PassangerGrid.DataSource = Me.ParentView
        Me.PassangerGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.PassangerGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.PassangerGrid.Location = New System.Drawing.Point(0, 0)
        Me.PassangerGrid.Name = "PassangerGrid"
        Me.PassangerGrid.RowHeaderWidth = 15
        Me.PassangerGrid.Size = New System.Drawing.Size(578, 232)
        Me.PassangerGrid.TabIndex = 9
        Me.PassangerGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridTableStyle1.DataGrid = Me.PassangerGrid
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridBoolColumn1, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridBoolColumn2})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "istReservationPassenger"
        Me.DataGridTableStyle1.RowHeaderWidth = 15
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.FalseValue = False
        Me.DataGridBoolColumn1.MappingName = "selected"
        Me.DataGridBoolColumn1.NullValue = resources.GetObject("DataGridBoolColumn1.NullValue")
        Me.DataGridBoolColumn1.TrueValue = True
        Me.DataGridBoolColumn1.Width = 40
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Utas neve"
        Me.DataGridTextBoxColumn1.MappingName = "respass_Name"
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 200
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = "d"
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Születési dátum"
        Me.DataGridTextBoxColumn2.MappingName = "respass_DateOfBirth"
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 90
        '
        'DataGridBoolColumn2
        '
        Me.DataGridBoolColumn2.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridBoolColumn2.AllowNull = False
        Me.DataGridBoolColumn2.FalseValue = False
        Me.DataGridBoolColumn2.HeaderText = "Főutas"
        Me.DataGridBoolColumn2.MappingName = "respass_Main"
        Me.DataGridBoolColumn2.NullValue = resources.GetObject("DataGridBoolColumn2.NullValue")
        Me.DataGridBoolColumn2.ReadOnly = True
        Me.DataGridBoolColumn2.TrueValue = True
        Me.DataGridBoolColumn2.Width = 75
        '
        'NextButton
        '
        Me.ErrorProvider.SetError(Me.NextButton, "jjj")
        Me.NextButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ErrorProvider.SetIconAlignment(Me.NextButton, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NextButton.Image = CType(resources.GetObject("NextButton.Image"), System.Drawing.Image)
        Me.NextButton.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.NextButton.Location = New System.Drawing.Point(488, 272)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(80, 24)
        Me.NextButton.TabIndex = 8
        Me.NextButton.Text = "  Tovább"
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BackButton
        '
        Me.BackButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackButton.Image = CType(resources.GetObject("BackButton.Image"), System.Drawing.Image)
        Me.BackButton.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BackButton.Location = New System.Drawing.Point(8, 272)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(80, 24)
        Me.BackButton.TabIndex = 7
        Me.BackButton.Text = "       Vissza"
        '
        'ReservationPassengerDA
        '
        Me.ReservationPassengerDA.SelectCommand = Me.SqlSelectCommand1
        Me.ReservationPassengerDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istReservationPassengerSP_Select", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("respass_UniId", "respass_UniId"), New System.Data.Common.DataColumnMapping("respass_pass_TechId", "respass_pass_TechId"), New System.Data.Common.DataColumnMapping("respass_res_TechId", "respass_res_TechId"), New System.Data.Common.DataColumnMapping("respass_Name", "respass_Name"), New System.Data.Common.DataColumnMapping("respass_DateOfBirth", "respass_DateOfBirth"), New System.Data.Common.DataColumnMapping("respass_Child", "respass_Child"), New System.Data.Common.DataColumnMapping("respass_Main", "respass_Main"), New System.Data.Common.DataColumnMapping("respass_SysActive", "respass_SysActive"), New System.Data.Common.DataColumnMapping("respass_mister_UniId", "respass_mister_UniId"), New System.Data.Common.DataColumnMapping("respass_accom_UniId", "respass_accom_UniId"), New System.Data.Common.DataColumnMapping("respass_UniId_DataSet", "respass_UniId_DataSet")})})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istReservationPassengerSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@respass_res_TechId", System.Data.SqlDbType.Int, 4))
        '
        'InsuranceFromReservationDS2
        '
        Me.InsuranceFromReservationDS2.DataSetName = "InsuranceFromReservationDS"
        Me.InsuranceFromReservationDS2.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'CompanyView
        '
        Me.CompanyView.Table = Me.InsuranceFromReservationDS2.istInsuranceCompany
        '
        'ProductView
        '
        Me.ProductView.Table = Me.InsuranceFromReservationDS2.istInsuranceProduct
        '
        'CompanyBox
        '
        Me.CompanyBox.BackColor = System.Drawing.Color.LightYellow
        Me.CompanyBox.DataSource = Me.CompanyView
        Me.CompanyBox.DisplayMember = "insco_Name"
        Me.CompanyBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CompanyBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CompanyBox.Location = New System.Drawing.Point(152, 240)
        Me.CompanyBox.Name = "CompanyBox"
        Me.CompanyBox.Size = New System.Drawing.Size(192, 21)
        Me.CompanyBox.TabIndex = 10
        Me.CompanyBox.ValueMember = "insco_TechId"
        '
        'ProductBox
        '
        Me.ProductBox.BackColor = System.Drawing.Color.LightYellow
        Me.ProductBox.DataSource = Me.ProductView
        Me.ProductBox.DisplayMember = "insprod_Name"
        Me.ProductBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProductBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ErrorProvider.SetIconAlignment(Me.ProductBox, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ProductBox.Location = New System.Drawing.Point(152, 272)
        Me.ProductBox.Name = "ProductBox"
        Me.ProductBox.Size = New System.Drawing.Size(192, 21)
        Me.ProductBox.TabIndex = 11
        Me.ProductBox.ValueMember = "insprod_UniId"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(96, 243)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Biztosító:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(96, 275)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Termék:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SeparatePolicy)
        Me.GroupBox1.Controls.Add(Me.OnePolicy)
        Me.GroupBox1.Location = New System.Drawing.Point(352, 232)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 65)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'SeparatePolicy
        '
        Me.SeparatePolicy.Location = New System.Drawing.Point(8, 40)
        Me.SeparatePolicy.Name = "SeparatePolicy"
        Me.SeparatePolicy.Size = New System.Drawing.Size(112, 16)
        Me.SeparatePolicy.TabIndex = 1
        Me.SeparatePolicy.Text = "Utasonként külön"
        '
        'OnePolicy
        '
        Me.OnePolicy.Checked = True
        Me.OnePolicy.Location = New System.Drawing.Point(8, 16)
        Me.OnePolicy.Name = "OnePolicy"
        Me.OnePolicy.Size = New System.Drawing.Size(104, 16)
        Me.OnePolicy.TabIndex = 0
        Me.OnePolicy.TabStop = True
        Me.OnePolicy.Text = "Egy kötvényre"
        '
        'SelectAllButton
        '
        Me.SelectAllButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectAllButton.Location = New System.Drawing.Point(16, 232)
        Me.SelectAllButton.Name = "SelectAllButton"
        Me.SelectAllButton.Size = New System.Drawing.Size(40, 20)
        Me.SelectAllButton.TabIndex = 15
        Me.SelectAllButton.Text = "Össz"
        '
        'daldelorInsuranceFromReservation
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(578, 304)
        Me.Controls.Add(Me.ProductBox)
        Me.Controls.Add(Me.CompanyBox)
        Me.Controls.Add(Me.SelectAllButton)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PassangerGrid)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Name = "daldelorInsuranceFromReservation"
        Me.Text = "Biztosítás készítése foglalásból"
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.BackButton, 0)
        Me.Controls.SetChildIndex(Me.NextButton, 0)
        Me.Controls.SetChildIndex(Me.PassangerGrid, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.SelectAllButton, 0)
        Me.Controls.SetChildIndex(Me.CompanyBox, 0)
        Me.Controls.SetChildIndex(Me.ProductBox, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PassangerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsuranceFromReservationDS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
