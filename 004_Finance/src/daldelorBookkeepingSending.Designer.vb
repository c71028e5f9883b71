Partial Class daldelorBookkeepingSending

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
	Friend WithEvents pnlSending As System.Windows.Forms.Panel
	Friend WithEvents btnStart As CaltaVik.DbButton
	Friend WithEvents C1DETo As C1.Win.C1Input.C1DateEdit
	Friend WithEvents C1DEFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents btnExit As System.Windows.Forms.Button
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents pnlDeliveredItems As System.Windows.Forms.Panel
	Friend WithEvents dgDeliveredElements As System.Windows.Forms.DataGrid
	Friend WithEvents btnClose As CaltaVik.DbButton
	Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
	Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents BookkeepingDS As Finance.BookkeepingDS
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorBookkeepingSending))
        Me.BookkeepingDS = New Finance.BookkeepingDS
        Me.pnlSending = New System.Windows.Forms.Panel
        Me.btnStart = New CaltaVik.DbButton
        Me.C1DETo = New C1.Win.C1Input.C1DateEdit
        Me.C1DEFrom = New C1.Win.C1Input.C1DateEdit
        Me.btnExit = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.pnlDeliveredItems = New System.Windows.Forms.Panel
        Me.btnClose = New CaltaVik.DbButton
        Me.dgDeliveredElements = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BookkeepingDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSending.SuspendLayout()
        CType(Me.C1DETo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DEFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDeliveredItems.SuspendLayout()
        CType(Me.dgDeliveredElements, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.RowFilter = "de_TableName<>'CreditedAdvance' AND de_tableName<>'Insurance'"
        Me.ParentView.Table = Me.BookkeepingDS.istDeliveredElements
        '
        'BookkeepingDS
        '
        Me.BookkeepingDS.DataSetName = "BookkeepingDS"
        Me.BookkeepingDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'pnlSending
        '
        Me.pnlSending.Controls.Add(Me.btnStart)
        Me.pnlSending.Controls.Add(Me.C1DETo)
        Me.pnlSending.Controls.Add(Me.C1DEFrom)
        Me.pnlSending.Controls.Add(Me.btnExit)
        Me.pnlSending.Controls.Add(Me.Label4)
        Me.pnlSending.Controls.Add(Me.Label3)
        Me.pnlSending.Controls.Add(Me.Label2)
        Me.pnlSending.Controls.Add(Me.GroupBox1)
        Me.pnlSending.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlSending.Location = New System.Drawing.Point(0, 263)
        Me.pnlSending.Name = "pnlSending"
        Me.pnlSending.Size = New System.Drawing.Size(402, 144)
        Me.pnlSending.TabIndex = 7
        '
        'btnStart
        '
        Me.btnStart.Command = "DoBookkeepingSending"
        Me.btnStart.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ErrorProvider.SetError(Me.btnStart, "hiba")
        Me.btnStart.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStart.Location = New System.Drawing.Point(88, 104)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(88, 24)
        Me.btnStart.TabIndex = 24
        Me.btnStart.Text = "Indulhat"
        '
        'C1DETo
        '
        Me.C1DETo.AllowDbNull = False
        Me.C1DETo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.C1DETo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C1DETo.FormatType = C1.Win.C1Input.FormatTypeEnum.LongDate
        Me.C1DETo.Location = New System.Drawing.Point(256, 72)
        Me.C1DETo.Name = "C1DETo"
        Me.C1DETo.Size = New System.Drawing.Size(136, 20)
        Me.C1DETo.TabIndex = 22
        Me.C1DETo.Tag = Nothing
        '
        'C1DEFrom
        '
        Me.C1DEFrom.AllowDbNull = False
        Me.C1DEFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.C1DEFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.C1DEFrom.FormatType = C1.Win.C1Input.FormatTypeEnum.LongDate
        Me.C1DEFrom.Location = New System.Drawing.Point(112, 72)
        Me.C1DEFrom.Name = "C1DEFrom"
        Me.C1DEFrom.Size = New System.Drawing.Size(136, 20)
        Me.C1DEFrom.TabIndex = 20
        Me.C1DEFrom.Tag = Nothing
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnExit.Location = New System.Drawing.Point(216, 104)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(88, 24)
        Me.btnExit.TabIndex = 25
        Me.btnExit.Text = "Kilép"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(248, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(8, 16)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "-"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 16)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Kigyűjtés időtartama:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(320, 48)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Könyvelés feladás. A vevői és a szállítói számla nyilvántartásban található adatok" & _
            " feladása a könyvelésnek."
        '
        'GroupBox1
        '
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(402, 8)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'pnlDeliveredItems
        '
        Me.pnlDeliveredItems.Controls.Add(Me.btnClose)
        Me.pnlDeliveredItems.Controls.Add(Me.dgDeliveredElements)
        Me.pnlDeliveredItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDeliveredItems.Location = New System.Drawing.Point(0, 0)
        Me.pnlDeliveredItems.Name = "pnlDeliveredItems"
        Me.pnlDeliveredItems.Size = New System.Drawing.Size(402, 263)
        Me.pnlDeliveredItems.TabIndex = 8
        '
        'btnClose
        '
        Me.btnClose.Command = "DoClosing"
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClose.Location = New System.Drawing.Point(152, 240)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Lezár"
        '
        'dgDeliveredElements
        '
        Me.dgDeliveredElements.CaptionText = "Ideiglenesen lezárt bizonylatok"
        Me.dgDeliveredElements.DataMember = ""
        Me.dgDeliveredElements.DataSource = Me.ParentView
        Me.dgDeliveredElements.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgDeliveredElements.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgDeliveredElements.Location = New System.Drawing.Point(0, 0)
        Me.dgDeliveredElements.Name = "dgDeliveredElements"
        Me.dgDeliveredElements.ReadOnly = True
        Me.dgDeliveredElements.Size = New System.Drawing.Size(402, 232)
        Me.dgDeliveredElements.TabIndex = 7
        Me.dgDeliveredElements.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.dgDeliveredElements.TabStop = False
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle1.DataGrid = Me.dgDeliveredElements
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "istDeliveredElements"
        Me.DataGridTableStyle1.RowHeadersVisible = False
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Sorszám"
        Me.DataGridTextBoxColumn1.MappingName = "ElementNumber"
        Me.DataGridTextBoxColumn1.Width = 150
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Ideiglenlenes lezárás dátuma"
        Me.DataGridTextBoxColumn2.MappingName = "de_DeliveredDate"
        Me.DataGridTextBoxColumn2.Width = 170
        '
        'daldelorBookkeepingSending
        '
        Me.AcceptButton = Me.btnStart
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(402, 407)
        Me.Controls.Add(Me.pnlDeliveredItems)
        Me.Controls.Add(Me.pnlSending)
        Me.Log = True
        Me.Name = "daldelorBookkeepingSending"
        Me.Text = "Könyvelés feladás"
        Me.TransparencyKey = System.Drawing.Color.White
        Me.Controls.SetChildIndex(Me.pnlSending, 0)
        Me.Controls.SetChildIndex(Me.pnlDeliveredItems, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BookkeepingDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSending.ResumeLayout(False)
        CType(Me.C1DETo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DEFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDeliveredItems.ResumeLayout(False)
        CType(Me.dgDeliveredElements, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
