Option Strict Off
Option Explicit On 
Partial Class daldelorReservationStornoOption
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

    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ReservationStornooptionDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ReservationStornoOptionDS As Reservation.ReservationStornoOptionDS
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Grid As System.Windows.Forms.DataGrid
    Friend WithEvents resstopt_From As C1.Win.C1Input.C1TextBox
    Friend WithEvents resstopt_To As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents resstopt_Percent As System.Windows.Forms.NumericUpDown
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorReservationStornoOption))
        Me.Grid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ReservationStornooptionDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.ReservationStornoOptionDS = New Reservation.ReservationStornoOptionDS
        Me.resstopt_From = New C1.Win.C1Input.C1TextBox
        Me.resstopt_To = New C1.Win.C1Input.C1TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.resstopt_Percent = New System.Windows.Forms.NumericUpDown
        Me.Label58 = New System.Windows.Forms.Label
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationStornoOptionDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resstopt_From, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resstopt_To, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resstopt_Percent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.ReservationStornoOptionDS.istReservationStornoOption
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Grid
        '
        Me.Grid.AllowNavigation = False
        Me.Grid.AllowSorting = False
        Me.Grid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Grid.CaptionText = "Szolgáltatások"
        Me.Grid.CaptionVisible = False
        Me.Grid.DataMember = ""
        Me.Grid.DataSource = Me.ParentView
        Me.Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Grid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid.Location = New System.Drawing.Point(8, 8)
        Me.Grid.Name = "Grid"
        Me.Grid.ReadOnly = True
        Me.Grid.RowHeaderWidth = 15
        Me.Grid.Size = New System.Drawing.Size(272, 159)
        Me.Grid.TabIndex = 1
        Me.Grid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.Grid.Tag = "CONTROL"
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle1.DataGrid = Me.Grid
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "istReservationStornoOption"
        Me.DataGridTableStyle1.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.MappingName = "resstopt_UniId"
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 0
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "-tól (nap)"
        Me.DataGridTextBoxColumn1.MappingName = "resstopt_From"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 80
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "-ig (nap)"
        Me.DataGridTextBoxColumn2.MappingName = "resstopt_To"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 80
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn3.Format = "###0"
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Százalék ."
        Me.DataGridTextBoxColumn3.MappingName = "resstopt_Percent"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 77
        '
        'ReservationStornooptionDA
        '
        Me.ReservationStornooptionDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.ReservationStornooptionDA.InsertCommand = Me.SqlInsertCommand1
        Me.ReservationStornooptionDA.SelectCommand = Me.SqlSelectCommand1
        Me.ReservationStornooptionDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istReservationStornoOption", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("resstopt_UniId", "resstopt_UniId"), New System.Data.Common.DataColumnMapping("resstopt_SysActive", "resstopt_SysActive"), New System.Data.Common.DataColumnMapping("resstopt_From", "resstopt_From"), New System.Data.Common.DataColumnMapping("resstopt_To", "resstopt_To"), New System.Data.Common.DataColumnMapping("resstopt_Percent", "resstopt_Percent")})})
        Me.ReservationStornooptionDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istReservationStornoOptionSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_resstopt_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "resstopt_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istReservationStornoOptionSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@resstopt_SysActive", System.Data.SqlDbType.Bit, 1, "resstopt_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@resstopt_From", System.Data.SqlDbType.Int, 4, "resstopt_From"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@resstopt_To", System.Data.SqlDbType.Int, 4, "resstopt_To"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@resstopt_Percent", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "resstopt_Percent", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istReservationStornoOptionSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istReservationStornoOptionSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@resstopt_SysActive", System.Data.SqlDbType.Bit, 1, "resstopt_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@resstopt_From", System.Data.SqlDbType.Int, 4, "resstopt_From"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@resstopt_To", System.Data.SqlDbType.Int, 4, "resstopt_To"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@resstopt_Percent", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "resstopt_Percent", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_resstopt_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "resstopt_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@resstopt_UniId", System.Data.SqlDbType.Int, 4, "resstopt_UniId"))
        '
        'ReservationStornoOptionDS
        '
        Me.ReservationStornoOptionDS.DataSetName = "ReservationStornoOptionDS"
        Me.ReservationStornoOptionDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'resstopt_From
        '
        Me.resstopt_From.AllowDbNull = False
        Me.resstopt_From.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.resstopt_From.CustomFormat = "########0"
        Me.resstopt_From.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "resstopt_From"))
        Me.resstopt_From.DataType = GetType(Integer)
        Me.resstopt_From.Enabled = False
        Me.resstopt_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.resstopt_From.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.resstopt_From, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.resstopt_From.Location = New System.Drawing.Point(104, 176)
        Me.resstopt_From.Name = "resstopt_From"
        Me.resstopt_From.NumericInputKeys = CType(0, C1.Win.C1Input.NumericInputKeyFlags)
        Me.resstopt_From.Size = New System.Drawing.Size(56, 19)
        Me.resstopt_From.TabIndex = 11
        Me.resstopt_From.Tag = "INPUT"
        Me.resstopt_From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'resstopt_To
        '
        Me.resstopt_To.AllowDbNull = False
        Me.resstopt_To.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.resstopt_To.CustomFormat = "########0"
        Me.resstopt_To.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "resstopt_To"))
        Me.resstopt_To.DataType = GetType(Integer)
        Me.resstopt_To.Enabled = False
        Me.resstopt_To.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.resstopt_To.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.ErrorProvider.SetIconAlignment(Me.resstopt_To, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.resstopt_To.Location = New System.Drawing.Point(176, 176)
        Me.resstopt_To.Name = "resstopt_To"
        Me.resstopt_To.NumericInputKeys = CType(0, C1.Win.C1Input.NumericInputKeyFlags)
        Me.resstopt_To.Size = New System.Drawing.Size(56, 19)
        Me.resstopt_To.TabIndex = 12
        Me.resstopt_To.Tag = "INPUT"
        Me.resstopt_To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(8, 176)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(96, 16)
        Me.Label49.TabIndex = 108
        Me.Label49.Text = "Intervallum (nap):"
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 110
        Me.Label2.Text = "Százalék:"
        '
        'resstopt_Percent
        '
        Me.resstopt_Percent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.resstopt_Percent.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "resstopt_Percent"))
        Me.resstopt_Percent.Enabled = False
        Me.resstopt_Percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.resstopt_Percent.Location = New System.Drawing.Point(104, 200)
        Me.resstopt_Percent.Name = "resstopt_Percent"
        Me.resstopt_Percent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.resstopt_Percent.Size = New System.Drawing.Size(72, 20)
        Me.resstopt_Percent.TabIndex = 111
        Me.resstopt_Percent.Tag = "INPUT"
        Me.resstopt_Percent.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(160, 176)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 16)
        Me.Label58.TabIndex = 161
        Me.Label58.Text = "-"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'daldelorReservationStornoOption
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(288, 223)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.resstopt_Percent)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.resstopt_To)
        Me.Controls.Add(Me.resstopt_From)
        Me.Controls.Add(Me.Grid)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorReservationStornoOption"
        Me.Text = "Foglaláslemondási feltételek"
        Me.Controls.SetChildIndex(Me.Grid, 0)
        Me.Controls.SetChildIndex(Me.resstopt_From, 0)
        Me.Controls.SetChildIndex(Me.resstopt_To, 0)
        Me.Controls.SetChildIndex(Me.Label49, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.resstopt_Percent, 0)
        Me.Controls.SetChildIndex(Me.Label58, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationStornoOptionDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resstopt_From, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resstopt_To, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resstopt_Percent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
