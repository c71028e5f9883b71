Partial Class daldelorPayPrompt
    Inherits CaltaVik.DataForm
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PayPromptDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents PayPromptDS As PayPromptDS
    Friend WithEvents PayPromptDG As System.Windows.Forms.DataGrid
    Friend WithEvents clientCB As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents RefreshBTN As System.Windows.Forms.Button
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand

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

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorPayPrompt))
        Me.PayPromptDG = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PayPromptDS = New PayPromptDS
        Me.PayPromptDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.clientCB = New System.Windows.Forms.ComboBox
        Me.RefreshBTN = New System.Windows.Forms.Button
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayPromptDG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayPromptDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        ' The list only shows invoices (under Mono an empty grid on a list that allows new rows edits a row it hasn't got).
        Me.ParentView.AllowNew = False
        Me.ParentView.Sort = "inv_DeadlineDate"
        Me.ParentView.Table = Me.PayPromptDS.isvInvoice
        '
        'PayPromptDG
        '
        Me.PayPromptDG.AllowNavigation = False
        Me.PayPromptDG.CaptionText = "Vevői számlák"
        Me.PayPromptDG.DataMember = ""
        Me.PayPromptDG.DataSource = Me.ParentView
        Me.PayPromptDG.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.PayPromptDG.Location = New System.Drawing.Point(8, 8)
        Me.PayPromptDG.Name = "PayPromptDG"
        Me.PayPromptDG.ReadOnly = True
        Me.PayPromptDG.RowHeadersVisible = False
        Me.PayPromptDG.RowHeaderWidth = 15
        Me.PayPromptDG.Size = New System.Drawing.Size(720, 320)
        Me.PayPromptDG.TabIndex = 1
        Me.PayPromptDG.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle1.DataGrid = Me.PayPromptDG
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn7, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn8, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "isvInvoice"
        Me.DataGridTableStyle1.RowHeadersVisible = False
        Me.DataGridTableStyle1.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.MappingName = "inv_UniId"
        Me.DataGridTextBoxColumn7.NullText = ""
        Me.DataGridTextBoxColumn7.Width = 0
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Sorszám"
        Me.DataGridTextBoxColumn1.MappingName = "inv_Number"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn2.Format = "d"
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Fizetési határidő"
        Me.DataGridTextBoxColumn2.MappingName = "inv_DeadlineDate"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.Width = 110
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn8.Format = "d"
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = "Számla  kelte"
        Me.DataGridTextBoxColumn8.MappingName = "inv_MakeOutDate"
        Me.DataGridTextBoxColumn8.NullText = ""
        Me.DataGridTextBoxColumn8.Width = 110
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Vevő"
        Me.DataGridTextBoxColumn3.MappingName = "inv_Name"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.Width = 150
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Valutanem"
        Me.DataGridTextBoxColumn4.MappingName = "curr_Name"
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.Width = 70
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Összeg."
        Me.DataGridTextBoxColumn5.MappingName = "inv_Price"
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.Width = 90
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "Fizetve."
        Me.DataGridTextBoxColumn6.MappingName = "Fizetve"
        Me.DataGridTextBoxColumn6.NullText = ""
        Me.DataGridTextBoxColumn6.Width = 90
        '
        'PayPromptDS
        '
        Me.PayPromptDS.DataSetName = "PayPromptDS"
        Me.PayPromptDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'PayPromptDA
        '
        Me.PayPromptDA.SelectCommand = Me.SqlSelectCommand1
        Me.PayPromptDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "isvInvoice", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("inv_UniId", "inv_UniId"), New System.Data.Common.DataColumnMapping("inv_Number", "inv_Number"), New System.Data.Common.DataColumnMapping("inv_MakeOutDate", "inv_MakeOutDate"), New System.Data.Common.DataColumnMapping("inv_Name", "inv_Name"), New System.Data.Common.DataColumnMapping("inv_Price", "inv_Price"), New System.Data.Common.DataColumnMapping("curr_Name", "curr_Name"), New System.Data.Common.DataColumnMapping("Fizetve", "Fizetve"), New System.Data.Common.DataColumnMapping("inv_DeadlineDate", "inv_DeadlineDate")})})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "SELECT inv_UniId, inv_Number, inv_MakeOutDate, inv_Name, inv_Price, curr_Name, Fi" & _
        "zetve, inv_DeadlineDate FROM isvInvoice"
        Me.SqlSelectCommand1.Connection = Me.Connection
        '
        'clientCB
        '
        Me.clientCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.clientCB.DropDownWidth = 300
        Me.clientCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.clientCB.ItemHeight = 13
        Me.clientCB.Location = New System.Drawing.Point(304, 8)
        Me.clientCB.Name = "clientCB"
        Me.clientCB.Size = New System.Drawing.Size(376, 21)
        Me.clientCB.TabIndex = 2
        Me.clientCB.Text = "ComboBox1"
        '
        'RefreshBTN
        '
        Me.RefreshBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RefreshBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RefreshBTN.Location = New System.Drawing.Point(680, 8)
        Me.RefreshBTN.Name = "RefreshBTN"
        Me.RefreshBTN.Size = New System.Drawing.Size(48, 21)
        Me.RefreshBTN.TabIndex = 184
        Me.RefreshBTN.Text = "Frissít"
        '
        'daldelorPayPrompt
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(738, 335)
        Me.Controls.Add(Me.RefreshBTN)
        Me.Controls.Add(Me.clientCB)
        Me.Controls.Add(Me.PayPromptDG)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorPayPrompt"
        Me.Text = "Fizetési felszólítás"
        Me.Controls.SetChildIndex(Me.PayPromptDG, 0)
        Me.Controls.SetChildIndex(Me.clientCB, 0)
        Me.Controls.SetChildIndex(Me.RefreshBTN, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayPromptDG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayPromptDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
