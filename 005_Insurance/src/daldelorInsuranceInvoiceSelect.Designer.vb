Partial Class daldelorInsuranceInvoiceSelect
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents InsurancePolicyDS1 As Insurance.InsurancePolicyDS
    Friend WithEvents InsurancePolicyDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridBoolColumn1 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents AllPolicyCB As System.Windows.Forms.CheckBox
    '
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorInsuranceInvoiceSelect))
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.InsurancePolicyDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.InsurancePolicyDS1 = New Insurance.InsurancePolicyDS
        Me.NextButton = New System.Windows.Forms.Button
        Me.BackButton = New System.Windows.Forms.Button
        Me.AllPolicyCB = New System.Windows.Forms.CheckBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsurancePolicyDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.AllowNew = False
        Me.ParentView.Table = Me.InsurancePolicyDS1.isvInsurancePolicy
        '
        'DataGrid1
        '
        Me.DataGrid1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.DataSource = Me.ParentView
        Me.DataGrid1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.RowHeaderWidth = 15
        Me.DataGrid1.Size = New System.Drawing.Size(578, 232)
        Me.DataGrid1.TabIndex = 1
        Me.DataGrid1.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridTableStyle1.DataGrid = Me.DataGrid1
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridBoolColumn1, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "isvInsurancePolicy"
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
        Me.DataGridTextBoxColumn1.HeaderText = "Kötvényszám"
        Me.DataGridTextBoxColumn1.MappingName = "ins_Number"
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 101
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Vevő"
        Me.DataGridTextBoxColumn2.MappingName = "ins_ClientName"
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 150
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Főutas"
        Me.DataGridTextBoxColumn3.MappingName = "mainpassanger"
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 150
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn4.Format = "#####,####0.#0"
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Ár."
        Me.DataGridTextBoxColumn4.MappingName = "ins_Price"
        Me.DataGridTextBoxColumn4.Width = 75
        '
        'InsurancePolicyDA
        '
        Me.InsurancePolicyDA.SelectCommand = Me.SqlSelectCommand1
        Me.InsurancePolicyDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istInsurancePolicy", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ins_UniId", "ins_UniId"), New System.Data.Common.DataColumnMapping("ins_user_TechId", "ins_user_TechId"), New System.Data.Common.DataColumnMapping("ins_office_TechId", "ins_office_TechId"), New System.Data.Common.DataColumnMapping("ins_insprod_UniId", "ins_insprod_UniId"), New System.Data.Common.DataColumnMapping("ins_client_TechId", "ins_client_TechId"), New System.Data.Common.DataColumnMapping("ins_pass_TechId", "ins_pass_TechId"), New System.Data.Common.DataColumnMapping("ins_PaybackNumber", "ins_PaybackNumber"), New System.Data.Common.DataColumnMapping("ins_insinv_UniId", "ins_insinv_UniId"), New System.Data.Common.DataColumnMapping("ins_cashrec_UniId", "ins_cashrec_UniId"), New System.Data.Common.DataColumnMapping("ins_LengthenNumber", "ins_LengthenNumber"), New System.Data.Common.DataColumnMapping("ins_Number", "ins_Number"), New System.Data.Common.DataColumnMapping("ins_Date", "ins_Date"), New System.Data.Common.DataColumnMapping("ins_DateFrom", "ins_DateFrom"), New System.Data.Common.DataColumnMapping("ins_DateTo", "ins_DateTo"), New System.Data.Common.DataColumnMapping("ins_ClientName", "ins_ClientName"), New System.Data.Common.DataColumnMapping("ins_ClientPostCode", "ins_ClientPostCode"), New System.Data.Common.DataColumnMapping("ins_ClientCity", "ins_ClientCity"), New System.Data.Common.DataColumnMapping("ins_ClientAddress", "ins_ClientAddress"), New System.Data.Common.DataColumnMapping("ins_ClientCountry_UniId", "ins_ClientCountry_UniId"), New System.Data.Common.DataColumnMapping("ins_Manual", "ins_Manual"), New System.Data.Common.DataColumnMapping("ins_Price", "ins_Price"), New System.Data.Common.DataColumnMapping("ins_PriceBase", "ins_PriceBase"), New System.Data.Common.DataColumnMapping("ins_Comment", "ins_Comment"), New System.Data.Common.DataColumnMapping("ins_Storno", "ins_Storno"), New System.Data.Common.DataColumnMapping("ins_Printed", "ins_Printed"), New System.Data.Common.DataColumnMapping("ins_PrintCount", "ins_PrintCount"), New System.Data.Common.DataColumnMapping("ins_SheetNumber", "ins_SheetNumber"), New System.Data.Common.DataColumnMapping("ins_GeoDateFrom", "ins_GeoDateFrom"), New System.Data.Common.DataColumnMapping("ins_GeoDateTo", "ins_GeoDateTo"), New System.Data.Common.DataColumnMapping("ins_Strength", "ins_Strength"), New System.Data.Common.DataColumnMapping("ins_Strength65", "ins_Strength65"), New System.Data.Common.DataColumnMapping("ins_Group", "ins_Group"), New System.Data.Common.DataColumnMapping("ins_Destination", "ins_Destination"), New System.Data.Common.DataColumnMapping("ins_Lengthen", "ins_Lengthen"), New System.Data.Common.DataColumnMapping("ins_PositionNumber", "ins_PositionNumber"), New System.Data.Common.DataColumnMapping("ins_geo_UniId", "ins_geo_UniId"), New System.Data.Common.DataColumnMapping("ins_CarPlate", "ins_CarPlate"), New System.Data.Common.DataColumnMapping("ins_TrafficPutDate", "ins_TrafficPutDate"), New System.Data.Common.DataColumnMapping("ins_Paybacked", "ins_Paybacked"), New System.Data.Common.DataColumnMapping("cashrec_Number", "cashrec_Number"), New System.Data.Common.DataColumnMapping("orig_DateFrom", "orig_DateFrom"), New System.Data.Common.DataColumnMapping("orig_DateTo", "orig_DateTo")})})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istInsurancePolicySP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MaxRowsInPage", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentPage", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insco_TechId", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Manual", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FilterSQL", System.Data.SqlDbType.NVarChar, 4000))
        '
        'InsurancePolicyDS1
        '
        Me.InsurancePolicyDS1.DataSetName = "InsurancePolicyDS"
        Me.InsurancePolicyDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'NextButton
        '
        Me.NextButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NextButton.Image = CType(resources.GetObject("NextButton.Image"), System.Drawing.Image)
        Me.NextButton.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.NextButton.Location = New System.Drawing.Point(488, 240)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(80, 23)
        Me.NextButton.TabIndex = 2
        Me.NextButton.Text = "  Tovább"
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BackButton
        '
        Me.BackButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BackButton.Image = CType(resources.GetObject("BackButton.Image"), System.Drawing.Image)
        Me.BackButton.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.BackButton.Location = New System.Drawing.Point(400, 240)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(80, 23)
        Me.BackButton.TabIndex = 3
        Me.BackButton.Text = "       Vissza"
        '
        'AllPolicyCB
        '
        Me.AllPolicyCB.Location = New System.Drawing.Point(32, 232)
        Me.AllPolicyCB.Name = "AllPolicyCB"
        Me.AllPolicyCB.Size = New System.Drawing.Size(72, 16)
        Me.AllPolicyCB.TabIndex = 4
        Me.AllPolicyCB.Text = "Összes"
        '
        'daldelorInsuranceInvoiceSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(578, 272)
        Me.Controls.Add(Me.AllPolicyCB)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.DataGrid1)
        Me.Name = "daldelorInsuranceInvoiceSelect"
        Me.Text = "Kötvények számlázása"
        Me.Controls.SetChildIndex(Me.DataGrid1, 0)
        Me.Controls.SetChildIndex(Me.NextButton, 0)
        Me.Controls.SetChildIndex(Me.BackButton, 0)
        Me.Controls.SetChildIndex(Me.AllPolicyCB, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsurancePolicyDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
