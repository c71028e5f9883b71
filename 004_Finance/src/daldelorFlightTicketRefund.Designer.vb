Partial Class daldelorFlightTicketRefund
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents BackButton As System.Windows.Forms.Button
	Friend WithEvents NextButton As System.Windows.Forms.Button
	Friend WithEvents ft_Price As C1.Win.C1Input.C1TextBox
	Friend WithEvents ft_TAX As C1.Win.C1Input.C1TextBox
	Friend WithEvents ft_Regfee As C1.Win.C1Input.C1TextBox
	Friend WithEvents ft_HandlingFee As C1.Win.C1Input.C1TextBox
	Friend WithEvents ft_Discount As C1.Win.C1Input.C1TextBox
	Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
	Friend WithEvents Label5 As System.Windows.Forms.Label

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorFlightTicketRefund))
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.ft_Price = New C1.Win.C1Input.C1TextBox
		Me.ft_TAX = New C1.Win.C1Input.C1TextBox
		Me.ft_Regfee = New C1.Win.C1Input.C1TextBox
		Me.ft_HandlingFee = New C1.Win.C1Input.C1TextBox
		Me.ft_Discount = New C1.Win.C1Input.C1TextBox
		Me.BackButton = New System.Windows.Forms.Button
		Me.NextButton = New System.Windows.Forms.Button
		Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider
		Me.Label5 = New System.Windows.Forms.Label
		CType(Me.ft_Price, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ft_TAX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ft_Regfee, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ft_HandlingFee, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ft_Discount, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(16, 59)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(224, 16)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Repjegy ár:"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(16, 91)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(224, 16)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "TAX:"
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(16, 123)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(224, 16)
		Me.Label3.TabIndex = 2
		Me.Label3.Text = "Regisztrációs díj:"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(16, 155)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(224, 16)
		Me.Label4.TabIndex = 3
		Me.Label4.Text = "Kezelési költség:"
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(16, 187)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(224, 16)
		Me.Label6.TabIndex = 5
		Me.Label6.Text = "Kedvezmény:"
		'
		'ft_Price
		'
		Me.ft_Price.BackColor = System.Drawing.Color.LightYellow
		Me.ft_Price.CustomFormat = "#####,####0.#0"
		Me.ft_Price.DataType = GetType(Decimal)
		Me.ErrorProvider1.SetError(Me.ft_Price, "jjj")
		Me.ft_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.ft_Price.FormatType = C1.Win.C1Input.FormatTypeEnum.FormattedNumeric
		Me.ft_Price.Location = New System.Drawing.Point(152, 56)
		Me.ft_Price.Name = "ft_Price"
		Me.ft_Price.Size = New System.Drawing.Size(128, 19)
		Me.ft_Price.TabIndex = 19
		Me.ft_Price.Tag = Nothing
		Me.ft_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ft_TAX
		'
		Me.ft_TAX.BackColor = System.Drawing.Color.LightYellow
		Me.ft_TAX.CustomFormat = "#####,####0.#0"
		Me.ft_TAX.DataType = GetType(Decimal)
		Me.ErrorProvider1.SetError(Me.ft_TAX, "jjj")
		Me.ft_TAX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.ft_TAX.FormatType = C1.Win.C1Input.FormatTypeEnum.FormattedNumeric
		Me.ft_TAX.Location = New System.Drawing.Point(152, 88)
		Me.ft_TAX.Name = "ft_TAX"
		Me.ft_TAX.Size = New System.Drawing.Size(128, 19)
		Me.ft_TAX.TabIndex = 20
		Me.ft_TAX.Tag = Nothing
		Me.ft_TAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ft_Regfee
		'
		Me.ft_Regfee.BackColor = System.Drawing.Color.LightYellow
		Me.ft_Regfee.CustomFormat = "#####,####0.#0"
		Me.ft_Regfee.DataType = GetType(Decimal)
		Me.ErrorProvider1.SetError(Me.ft_Regfee, "jjj")
		Me.ft_Regfee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.ft_Regfee.FormatType = C1.Win.C1Input.FormatTypeEnum.FormattedNumeric
		Me.ft_Regfee.Location = New System.Drawing.Point(152, 120)
		Me.ft_Regfee.Name = "ft_Regfee"
		Me.ft_Regfee.Size = New System.Drawing.Size(128, 19)
		Me.ft_Regfee.TabIndex = 21
		Me.ft_Regfee.Tag = Nothing
		Me.ft_Regfee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ft_HandlingFee
		'
		Me.ft_HandlingFee.BackColor = System.Drawing.Color.LightYellow
		Me.ft_HandlingFee.CustomFormat = "#####,####0.#0"
		Me.ft_HandlingFee.DataType = GetType(Decimal)
		Me.ErrorProvider1.SetError(Me.ft_HandlingFee, "jjj")
		Me.ft_HandlingFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.ft_HandlingFee.FormatType = C1.Win.C1Input.FormatTypeEnum.FormattedNumeric
		Me.ft_HandlingFee.Location = New System.Drawing.Point(152, 152)
		Me.ft_HandlingFee.Name = "ft_HandlingFee"
		Me.ft_HandlingFee.Size = New System.Drawing.Size(128, 19)
		Me.ft_HandlingFee.TabIndex = 22
		Me.ft_HandlingFee.Tag = Nothing
		Me.ft_HandlingFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ft_Discount
		'
		Me.ft_Discount.BackColor = System.Drawing.Color.LightYellow
		Me.ft_Discount.CustomFormat = "#####,####0.#0"
		Me.ft_Discount.DataType = GetType(Decimal)
		Me.ErrorProvider1.SetError(Me.ft_Discount, "jjj")
		Me.ft_Discount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.ft_Discount.FormatType = C1.Win.C1Input.FormatTypeEnum.FormattedNumeric
		Me.ft_Discount.Location = New System.Drawing.Point(152, 184)
		Me.ft_Discount.Name = "ft_Discount"
		Me.ft_Discount.Size = New System.Drawing.Size(128, 19)
		Me.ft_Discount.TabIndex = 23
		Me.ft_Discount.Tag = Nothing
		Me.ft_Discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'BackButton
		'
		Me.BackButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.BackButton.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BackButton.Image = CType(resources.GetObject("BackButton.Image"), System.Drawing.Image)
		Me.BackButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.BackButton.Location = New System.Drawing.Point(16, 224)
		Me.BackButton.Name = "BackButton"
		Me.BackButton.Size = New System.Drawing.Size(80, 24)
		Me.BackButton.TabIndex = 24
		Me.BackButton.Text = "       Vissza"
		'
		'NextButton
		'
		Me.ErrorProvider1.SetError(Me.NextButton, "jjj")
		Me.NextButton.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.NextButton.Image = CType(resources.GetObject("NextButton.Image"), System.Drawing.Image)
		Me.NextButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.NextButton.Location = New System.Drawing.Point(200, 224)
		Me.NextButton.Name = "NextButton"
		Me.NextButton.Size = New System.Drawing.Size(80, 24)
		Me.NextButton.TabIndex = 25
		Me.NextButton.Text = "  Tovább"
		Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ErrorProvider1
		'
		Me.ErrorProvider1.ContainerControl = Me
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(8, 8)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(280, 40)
		Me.Label5.TabIndex = 26
		Me.Label5.Text = "Kérjük, adja meg az ÚJ repülőjegy adatait!"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'daldelorFlightTicketRefund
		'
		Me.AcceptButton = Me.NextButton
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.BackButton
		Me.ClientSize = New System.Drawing.Size(296, 256)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.NextButton)
		Me.Controls.Add(Me.BackButton)
		Me.Controls.Add(Me.ft_Discount)
		Me.Controls.Add(Me.ft_HandlingFee)
		Me.Controls.Add(Me.ft_Regfee)
		Me.Controls.Add(Me.ft_TAX)
		Me.Controls.Add(Me.ft_Price)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Name = "daldelorFlightTicketRefund"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Repülőjegy visszatérítés adatai"
		CType(Me.ft_Price, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ft_TAX, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ft_Regfee, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ft_HandlingFee, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ft_Discount, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
