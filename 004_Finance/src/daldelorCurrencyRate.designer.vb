<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorCurrencyRate
    Inherits CaltaVik.DataForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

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


    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ImportFromFileBTN As System.Windows.Forms.Button
    Friend WithEvents ImportFromNetBTN As System.Windows.Forms.Button
    Friend WithEvents CurrencyRateDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents CurrencyRateDS As Finance.CurrencyRateDS
    Friend WithEvents currrate_Date As C1.Win.C1Input.C1DateEdit
    Friend WithEvents currrate_curr_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents currrate_Rate As System.Windows.Forms.NumericUpDown
    Friend WithEvents currrate_Amount As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CurrencyView As System.Data.DataView
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorCurrencyRate))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.CurrencyRateDS = New Finance.CurrencyRateDS()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.currrate_curr_UniId = New System.Windows.Forms.ComboBox()
        Me.CurrencyView = New System.Data.DataView()
        Me.ImportFromFileBTN = New System.Windows.Forms.Button()
        Me.ImportFromNetBTN = New System.Windows.Forms.Button()
        Me.CurrencyRateDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.currrate_Rate = New System.Windows.Forms.NumericUpDown()
        Me.currrate_Amount = New System.Windows.Forms.NumericUpDown()
        Me.currrate_Date = New C1.Win.C1Input.C1DateEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyRateDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.currrate_Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.currrate_Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.currrate_Date, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.CurrencyRateDS.istCurrencyRate
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ListBox1.DataSource = Me.ParentView
        Me.ListBox1.DisplayMember = "curr_Name"
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(176, 212)
        Me.ListBox1.TabIndex = 1
        Me.ListBox1.Tag = "CONTROL"
        Me.ListBox1.ValueMember = "currrate_UniId"
        '
        'CurrencyRateDS
        '
        Me.CurrencyRateDS.DataSetName = "CurrencyRateDS"
        Me.CurrencyRateDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(200, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Valuta:"
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(200, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Dátum:"
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(200, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Árfolyam:"
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(200, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Egység:"
        '
        'currrate_curr_UniId
        '
        Me.currrate_curr_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.currrate_curr_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "currrate_curr_UniId"))
        Me.currrate_curr_UniId.DataSource = Me.CurrencyView
        Me.currrate_curr_UniId.DisplayMember = "curr_Name"
        Me.currrate_curr_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.currrate_curr_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.currrate_curr_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.currrate_curr_UniId.ItemHeight = 13
        Me.currrate_curr_UniId.Location = New System.Drawing.Point(264, 16)
        Me.currrate_curr_UniId.Name = "currrate_curr_UniId"
        Me.currrate_curr_UniId.Size = New System.Drawing.Size(121, 21)
        Me.currrate_curr_UniId.TabIndex = 6
        Me.currrate_curr_UniId.Tag = "INPUT"
        Me.currrate_curr_UniId.ValueMember = "curr_UniId"
        '
        'CurrencyView
        '
        Me.CurrencyView.Table = Me.CurrencyRateDS.istCurrency
        '
        'ImportFromFileBTN
        '
        Me.ImportFromFileBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ImportFromFileBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ImportFromFileBTN.Location = New System.Drawing.Point(232, 176)
        Me.ImportFromFileBTN.Name = "ImportFromFileBTN"
        Me.ImportFromFileBTN.Size = New System.Drawing.Size(136, 23)
        Me.ImportFromFileBTN.TabIndex = 10
        Me.ImportFromFileBTN.Tag = "CONTROL"
        Me.ImportFromFileBTN.Text = "Importálás fájlból"
        '
        'ImportFromNetBTN
        '
        Me.ImportFromNetBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ImportFromNetBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ImportFromNetBTN.Location = New System.Drawing.Point(232, 200)
        Me.ImportFromNetBTN.Name = "ImportFromNetBTN"
        Me.ImportFromNetBTN.Size = New System.Drawing.Size(136, 23)
        Me.ImportFromNetBTN.TabIndex = 11
        Me.ImportFromNetBTN.Tag = "CONTROL"
        Me.ImportFromNetBTN.Text = "Importálás internet MNB"
        '
        'CurrencyRateDA
        '
        Me.CurrencyRateDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.CurrencyRateDA.InsertCommand = Me.SqlInsertCommand1
        Me.CurrencyRateDA.SelectCommand = Me.SqlSelectCommand1
        Me.CurrencyRateDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istCurrencyRate", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("currrate_UniId", "currrate_UniId"), New System.Data.Common.DataColumnMapping("currrate_SysActive", "currrate_SysActive"), New System.Data.Common.DataColumnMapping("currrate_curr_UniId", "currrate_curr_UniId"), New System.Data.Common.DataColumnMapping("currrate_Date", "currrate_Date"), New System.Data.Common.DataColumnMapping("currrate_Rate", "currrate_Rate"), New System.Data.Common.DataColumnMapping("currrate_Amount", "currrate_Amount"), New System.Data.Common.DataColumnMapping("curr_Name", "curr_Name")})})
        Me.CurrencyRateDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istCurrencyRateSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_currrate_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "currrate_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istCurrencyRateSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@currrate_SysActive", System.Data.SqlDbType.Bit, 1, "currrate_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@currrate_curr_UniId", System.Data.SqlDbType.Int, 4, "currrate_curr_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@currrate_Date", System.Data.SqlDbType.DateTime, 8, "currrate_Date"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@currrate_Rate", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "currrate_Rate", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@currrate_Amount", System.Data.SqlDbType.TinyInt, 1, "currrate_Amount"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istCurrencyRateSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istCurrencyRateSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@currrate_SysActive", System.Data.SqlDbType.Bit, 1, "currrate_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@currrate_curr_UniId", System.Data.SqlDbType.Int, 4, "currrate_curr_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@currrate_Date", System.Data.SqlDbType.DateTime, 8, "currrate_Date"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@currrate_Rate", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "currrate_Rate", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@currrate_Amount", System.Data.SqlDbType.TinyInt, 1, "currrate_Amount"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_currrate_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "currrate_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@currrate_UniId", System.Data.SqlDbType.Int, 4, "currrate_UniId"))
        '
        'currrate_Rate
        '
        Me.currrate_Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.currrate_Rate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "currrate_Rate"))
        Me.currrate_Rate.DecimalPlaces = 2
        Me.currrate_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.currrate_Rate, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.currrate_Rate.Location = New System.Drawing.Point(264, 64)
        Me.currrate_Rate.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.currrate_Rate.Name = "currrate_Rate"
        Me.currrate_Rate.Size = New System.Drawing.Size(70, 20)
        Me.currrate_Rate.TabIndex = 173
        Me.currrate_Rate.Tag = "INPUT"
        Me.currrate_Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.currrate_Rate.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'currrate_Amount
        '
        Me.currrate_Amount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.currrate_Amount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "currrate_Amount"))
        Me.currrate_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.currrate_Amount, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.currrate_Amount.Location = New System.Drawing.Point(264, 88)
        Me.currrate_Amount.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.currrate_Amount.Name = "currrate_Amount"
        Me.currrate_Amount.Size = New System.Drawing.Size(70, 20)
        Me.currrate_Amount.TabIndex = 174
        Me.currrate_Amount.Tag = "INPUT"
        Me.currrate_Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.currrate_Amount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'currrate_Date
        '
        Me.currrate_Date.AllowDbNull = False
        Me.currrate_Date.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.currrate_Date.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.currrate_Date.Calendar.ShowClearButton = False
        Me.currrate_Date.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "currrate_Date"))
        Me.currrate_Date.Enabled = False
        Me.currrate_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.currrate_Date.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.currrate_Date.Location = New System.Drawing.Point(264, 40)
        Me.currrate_Date.Name = "currrate_Date"
        Me.currrate_Date.Size = New System.Drawing.Size(120, 20)
        Me.currrate_Date.TabIndex = 175
        Me.currrate_Date.Tag = Nothing
        Me.currrate_Date.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(336, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 16)
        Me.Label5.TabIndex = 176
        Me.Label5.Text = "HUF"
        '
        'daldelorCurrencyRate
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(394, 231)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.currrate_Date)
        Me.Controls.Add(Me.currrate_Amount)
        Me.Controls.Add(Me.currrate_Rate)
        Me.Controls.Add(Me.ImportFromNetBTN)
        Me.Controls.Add(Me.ImportFromFileBTN)
        Me.Controls.Add(Me.currrate_curr_UniId)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorCurrencyRate"
        Me.Text = "Valuta árfolyamok"
        Me.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.currrate_curr_UniId, 0)
        Me.Controls.SetChildIndex(Me.ImportFromFileBTN, 0)
        Me.Controls.SetChildIndex(Me.ImportFromNetBTN, 0)
        Me.Controls.SetChildIndex(Me.currrate_Rate, 0)
        Me.Controls.SetChildIndex(Me.currrate_Amount, 0)
        Me.Controls.SetChildIndex(Me.currrate_Date, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyRateDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.currrate_Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.currrate_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.currrate_Date, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
