Imports System.Data.SqlClient

Partial Class daldelorTemplateText
    Inherits CaltaVik.DataForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents TemplateTextDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TemplateTextDS As BRADENO.TemplateTextDS
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Private components As System.ComponentModel.IContainer


    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents dgTemplateText As System.Windows.Forms.DataGrid
    Friend WithEvents gbTemplateText As System.Windows.Forms.GroupBox
    Friend WithEvents tsDefault As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents tbTemplText_Value As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorTemplateText))
        Me.TemplateTextDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.TemplateTextDS = New BRADENO.TemplateTextDS
        Me.dgTemplateText = New System.Windows.Forms.DataGrid
        Me.tsDefault = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.gbTemplateText = New System.Windows.Forms.GroupBox
        Me.tbTemplText_Value = New System.Windows.Forms.TextBox
        Me.Splitter1 = New System.Windows.Forms.Splitter
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemplateTextDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTemplateText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTemplateText.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.AllowDelete = False
        Me.ParentView.AllowNew = False
        Me.ParentView.Table = Me.TemplateTextDS.istTemplateText
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'TemplateTextDA
        '
        Me.TemplateTextDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.TemplateTextDA.InsertCommand = Me.SqlInsertCommand1
        Me.TemplateTextDA.SelectCommand = Me.SqlSelectCommand1
        Me.TemplateTextDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTemplateText", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("templtext_UniId", "templtext_UniId"), New System.Data.Common.DataColumnMapping("templtext_Name", "templtext_Name"), New System.Data.Common.DataColumnMapping("templtext_Value", "templtext_Value"), New System.Data.Common.DataColumnMapping("templtext_Length", "templtext_Length")})})
        Me.TemplateTextDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istTemplateTextSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_templtext_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "templtext_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istTemplateTextSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@templtext_Name", System.Data.SqlDbType.NVarChar, 100, "templtext_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@templtext_Value", System.Data.SqlDbType.NVarChar, 1073741823, "templtext_Value"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@templtext_Length", System.Data.SqlDbType.Int, 4, "templtext_Length"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istTemplateTextSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istTemplateTextSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@templtext_Name", System.Data.SqlDbType.NVarChar, 100, "templtext_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@templtext_Value", System.Data.SqlDbType.NVarChar, 1073741823, "templtext_Value"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@templtext_Length", System.Data.SqlDbType.Int, 4, "templtext_Length"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_templtext_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "templtext_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@templtext_UniId", System.Data.SqlDbType.Int, 4, "templtext_UniId"))
        '
        'TemplateTextDS
        '
        Me.TemplateTextDS.DataSetName = "TemplateTextDS"
        Me.TemplateTextDS.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'dgTemplateText
        '
        Me.dgTemplateText.CaptionVisible = False
        Me.dgTemplateText.DataMember = ""
        Me.dgTemplateText.DataSource = Me.ParentView
        Me.dgTemplateText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgTemplateText.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgTemplateText.Location = New System.Drawing.Point(0, 0)
        Me.dgTemplateText.Name = "dgTemplateText"
        Me.dgTemplateText.ReadOnly = True
        Me.dgTemplateText.Size = New System.Drawing.Size(738, 263)
        Me.dgTemplateText.TabIndex = 1
        Me.dgTemplateText.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.tsDefault})
        '
        'tsDefault
        '
        Me.tsDefault.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.tsDefault.DataGrid = Me.dgTemplateText
        Me.tsDefault.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3})
        Me.tsDefault.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.tsDefault.MappingName = "istTemplateText"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Sablonszöveg neve"
        Me.DataGridTextBoxColumn1.MappingName = "templtext_Name"
        Me.DataGridTextBoxColumn1.Width = 150
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Nyomtatványon megjelenő szöveg"
        Me.DataGridTextBoxColumn2.MappingName = "templtext_Value"
        Me.DataGridTextBoxColumn2.Width = 200
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Szöveg maximális hossza"
        Me.DataGridTextBoxColumn3.MappingName = "templtext_Length"
        Me.DataGridTextBoxColumn3.Width = 150
        '
        'gbTemplateText
        '
        Me.gbTemplateText.Controls.Add(Me.tbTemplText_Value)
        Me.gbTemplateText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "templtext_Name"))
        Me.gbTemplateText.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbTemplateText.Location = New System.Drawing.Point(0, 263)
        Me.gbTemplateText.Name = "gbTemplateText"
        Me.gbTemplateText.Size = New System.Drawing.Size(738, 176)
        Me.gbTemplateText.TabIndex = 3
        Me.gbTemplateText.TabStop = False
        Me.gbTemplateText.Tag = "CONTAINER"
        '
        'tbTemplText_Value
        '
        Me.tbTemplText_Value.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.tbTemplText_Value.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "templtext_Value"))
        Me.tbTemplText_Value.DataBindings.Add(New System.Windows.Forms.Binding("MaxLength", Me.ParentView, "templtext_Length"))
        Me.tbTemplText_Value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbTemplText_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tbTemplText_Value.Location = New System.Drawing.Point(3, 16)
        Me.tbTemplText_Value.Multiline = True
        Me.tbTemplText_Value.Name = "tbTemplText_Value"
        Me.tbTemplText_Value.Size = New System.Drawing.Size(732, 157)
        Me.tbTemplText_Value.TabIndex = 3
        Me.tbTemplText_Value.Tag = "INPUT"
        Me.tbTemplText_Value.Text = ""
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter1.Location = New System.Drawing.Point(0, 255)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(738, 8)
        Me.Splitter1.TabIndex = 5
        Me.Splitter1.TabStop = False
        '
        'daldelorTemplateText
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(738, 439)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.dgTemplateText)
        Me.Controls.Add(Me.gbTemplateText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.Name = "daldelorTemplateText"
        Me.Text = "Nyomtatványokon szereplő sablonszövegek"
        Me.Controls.SetChildIndex(Me.gbTemplateText, 0)
        Me.Controls.SetChildIndex(Me.dgTemplateText, 0)
        Me.Controls.SetChildIndex(Me.Splitter1, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemplateTextDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTemplateText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTemplateText.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
