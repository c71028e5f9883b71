Partial Class daldelorStockOwn

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents stockown_amount As System.Windows.Forms.NumericUpDown
    Friend WithEvents n_stockown_stock_id As System.Windows.Forms.ComboBox
    Friend WithEvents StockDS As Finance.StockDS
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents n_stock_price As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents StockMoveGB As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents c_stockmove_comment As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents n_stockmove_stockmovetype_id As System.Windows.Forms.ComboBox
    Friend WithEvents StockOwnDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents stockown_office_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents stockmove_Amount As System.Windows.Forms.NumericUpDown

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorStockOwn))
        Me.stockown_amount = New System.Windows.Forms.NumericUpDown
        Me.n_stockown_stock_id = New System.Windows.Forms.ComboBox
        Me.StockDS = New Finance.StockDS
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.n_stock_price = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.StockMoveGB = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.c_stockmove_comment = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.n_stockmove_stockmovetype_id = New System.Windows.Forms.ComboBox
        Me.stockmove_Amount = New System.Windows.Forms.NumericUpDown
        Me.StockOwnDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.stockown_office_TechId = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stockown_amount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StockMoveGB.SuspendLayout()
        CType(Me.stockmove_Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.StockDS.istStockOwn
        '
        'stockown_amount
        '
        Me.stockown_amount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.stockown_amount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "stockown_Amount"))
        Me.stockown_amount.Enabled = False
        Me.stockown_amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.stockown_amount.Location = New System.Drawing.Point(328, 56)
        Me.stockown_amount.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.stockown_amount.Name = "stockown_amount"
        Me.stockown_amount.Size = New System.Drawing.Size(72, 20)
        Me.stockown_amount.TabIndex = 189
        Me.stockown_amount.Tag = ""
        Me.stockown_amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'n_stockown_stock_id
        '
        Me.n_stockown_stock_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_stockown_stock_id.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "stockown_stock_TechId"))
        Me.n_stockown_stock_id.DataSource = Me.StockDS.istStock
        Me.n_stockown_stock_id.DisplayMember = "stock_Name"
        Me.n_stockown_stock_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_stockown_stock_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_stockown_stock_id.ItemHeight = 13
        Me.n_stockown_stock_id.Location = New System.Drawing.Point(328, 8)
        Me.n_stockown_stock_id.Name = "n_stockown_stock_id"
        Me.n_stockown_stock_id.Size = New System.Drawing.Size(216, 21)
        Me.n_stockown_stock_id.TabIndex = 188
        Me.n_stockown_stock_id.Tag = "SQL-INPUT"
        Me.n_stockown_stock_id.ValueMember = "stock_TechId"
        '
        'StockDS
        '
        Me.StockDS.DataSetName = "StockDS"
        Me.StockDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ListBox1.DataSource = Me.ParentView
        Me.ListBox1.DisplayMember = "stock_Name"
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(224, 212)
        Me.ListBox1.TabIndex = 186
        Me.ListBox1.Tag = "CONTROL"
        Me.ListBox1.ValueMember = "stockown_UniId"
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(456, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.TabIndex = 185
        Me.Label7.Text = "Ft"
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(400, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 16)
        Me.Label5.TabIndex = 184
        Me.Label5.Text = "db"
        '
        'n_stock_price
        '
        Me.n_stock_price.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_stock_price.Enabled = False
        Me.n_stock_price.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_stock_price.Location = New System.Drawing.Point(328, 32)
        Me.n_stock_price.Name = "n_stock_price"
        Me.n_stock_price.Size = New System.Drawing.Size(128, 20)
        Me.n_stock_price.TabIndex = 182
        Me.n_stock_price.Tag = "CLEAR"
        Me.n_stock_price.Text = ""
        Me.n_stock_price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(248, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 183
        Me.Label2.Text = "Készlet:"
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(248, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 181
        Me.Label1.Text = "Bruttó ár:"
        '
        'Label24
        '
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(248, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 16)
        Me.Label24.TabIndex = 180
        Me.Label24.Text = "Megnevezés:"
        '
        'StockMoveGB
        '
        Me.StockMoveGB.Controls.Add(Me.Label9)
        Me.StockMoveGB.Controls.Add(Me.Label18)
        Me.StockMoveGB.Controls.Add(Me.Label19)
        Me.StockMoveGB.Controls.Add(Me.c_stockmove_comment)
        Me.StockMoveGB.Controls.Add(Me.Label4)
        Me.StockMoveGB.Controls.Add(Me.n_stockmove_stockmovetype_id)
        Me.StockMoveGB.Controls.Add(Me.stockmove_Amount)
        Me.StockMoveGB.Location = New System.Drawing.Point(240, 112)
        Me.StockMoveGB.Name = "StockMoveGB"
        Me.StockMoveGB.Size = New System.Drawing.Size(304, 104)
        Me.StockMoveGB.TabIndex = 187
        Me.StockMoveGB.TabStop = False
        Me.StockMoveGB.Tag = "Container"
        Me.StockMoveGB.Text = " Készletmozgás"
        Me.StockMoveGB.Visible = False
        '
        'Label9
        '
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(8, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 16)
        Me.Label9.TabIndex = 167
        Me.Label9.Text = "Mozgás típusa:"
        '
        'Label18
        '
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(160, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 16)
        Me.Label18.TabIndex = 165
        Me.Label18.Tag = ""
        Me.Label18.Text = "db"
        '
        'Label19
        '
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(8, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 16)
        Me.Label19.TabIndex = 163
        Me.Label19.Text = "Mennyiség:"
        '
        'c_stockmove_comment
        '
        Me.c_stockmove_comment.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_stockmove_comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "stockmove_Comment"))
        Me.c_stockmove_comment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_stockmove_comment.Location = New System.Drawing.Point(88, 72)
        Me.c_stockmove_comment.Name = "c_stockmove_comment"
        Me.c_stockmove_comment.Size = New System.Drawing.Size(208, 20)
        Me.c_stockmove_comment.TabIndex = 158
        Me.c_stockmove_comment.Tag = "SQL-CLEAR"
        Me.c_stockmove_comment.Text = ""
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 157
        Me.Label4.Text = "Megjegyzés:"
        '
        'n_stockmove_stockmovetype_id
        '
        Me.n_stockmove_stockmovetype_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_stockmove_stockmovetype_id.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "stockmove_stockmovetype_UniId"))
        Me.n_stockmove_stockmovetype_id.DataSource = Me.StockDS.istStockMoveType
        Me.n_stockmove_stockmovetype_id.DisplayMember = "stockmovetype_Name"
        Me.n_stockmove_stockmovetype_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_stockmove_stockmovetype_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_stockmove_stockmovetype_id.ItemHeight = 13
        Me.n_stockmove_stockmovetype_id.Location = New System.Drawing.Point(88, 24)
        Me.n_stockmove_stockmovetype_id.Name = "n_stockmove_stockmovetype_id"
        Me.n_stockmove_stockmovetype_id.Size = New System.Drawing.Size(208, 21)
        Me.n_stockmove_stockmovetype_id.TabIndex = 168
        Me.n_stockmove_stockmovetype_id.Tag = "SQL"
        Me.n_stockmove_stockmovetype_id.ValueMember = "stockmovetype_UniId"
        '
        'stockmove_Amount
        '
        Me.stockmove_Amount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.stockmove_Amount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "stockmove_Amount"))
        Me.stockmove_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.stockmove_Amount, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.stockmove_Amount.Location = New System.Drawing.Point(88, 48)
        Me.stockmove_Amount.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.stockmove_Amount.Name = "stockmove_Amount"
        Me.stockmove_Amount.ReadOnly = True
        Me.stockmove_Amount.Size = New System.Drawing.Size(70, 20)
        Me.stockmove_Amount.TabIndex = 172
        Me.stockmove_Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.stockmove_Amount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'StockOwnDA
        '
        Me.StockOwnDA.InsertCommand = Me.SqlInsertCommand1
        Me.StockOwnDA.SelectCommand = Me.SqlSelectCommand1
        Me.StockOwnDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istStockOwn", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("stockown_UniId", "stockown_UniId"), New System.Data.Common.DataColumnMapping("stockown_SysActive", "stockown_SysActive"), New System.Data.Common.DataColumnMapping("stockown_office_TechId", "stockown_office_TechId"), New System.Data.Common.DataColumnMapping("stockown_stock_TechId", "stockown_stock_TechId"), New System.Data.Common.DataColumnMapping("stockown_Amount", "stockown_Amount"), New System.Data.Common.DataColumnMapping("stock_Name", "stock_Name"), New System.Data.Common.DataColumnMapping("Amount", "Amount")})})
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istStockOwnSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stockown_SysActive", System.Data.SqlDbType.Bit, 1, "stockown_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stockown_office_TechId", System.Data.SqlDbType.Int, 4, "stockown_office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stockown_stock_TechId", System.Data.SqlDbType.Int, 4, "stockown_stock_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@stockown_Amount", System.Data.SqlDbType.Int, 4, "stockown_Amount"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istStockOwnSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_TechId", System.Data.SqlDbType.Int, 4))
        '
        'stockown_office_TechId
        '
        Me.stockown_office_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.stockown_office_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "stockown_office_TechId"))
        Me.stockown_office_TechId.DataSource = Me.StockDS.istOffice
        Me.stockown_office_TechId.DisplayMember = "office_Name"
        Me.stockown_office_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stockown_office_TechId.Enabled = False
        Me.stockown_office_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.stockown_office_TechId.ItemHeight = 13
        Me.stockown_office_TechId.Location = New System.Drawing.Point(328, 80)
        Me.stockown_office_TechId.Name = "stockown_office_TechId"
        Me.stockown_office_TechId.Size = New System.Drawing.Size(216, 21)
        Me.stockown_office_TechId.TabIndex = 195
        Me.stockown_office_TechId.Tag = ""
        Me.stockown_office_TechId.ValueMember = "office_TechId"
        '
        'Label8
        '
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(248, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 16)
        Me.Label8.TabIndex = 194
        Me.Label8.Text = "Iroda:"
        '
        'daldelorStockOwn
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(554, 231)
        Me.Controls.Add(Me.stockown_office_TechId)
        Me.Controls.Add(Me.n_stockown_stock_id)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.stockown_amount)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.n_stock_price)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.StockMoveGB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorStockOwn"
        Me.Text = "Készlet"
        Me.Controls.SetChildIndex(Me.StockMoveGB, 0)
        Me.Controls.SetChildIndex(Me.Label24, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.n_stock_price, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.stockown_amount, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.Controls.SetChildIndex(Me.n_stockown_stock_id, 0)
        Me.Controls.SetChildIndex(Me.stockown_office_TechId, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stockown_amount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StockMoveGB.ResumeLayout(False)
        CType(Me.stockmove_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
