Partial Public Class ErrorForm
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents MsgL As System.Windows.Forms.Label
	Friend WithEvents OkButton As System.Windows.Forms.Button
	Friend WithEvents DetailButton As System.Windows.Forms.Button
	Friend WithEvents DetailTB As System.Windows.Forms.TextBox
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
	Friend WithEvents QuitButton As System.Windows.Forms.Button
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer. 
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ErrorForm))
		Me.MsgL = New System.Windows.Forms.Label
		Me.OkButton = New System.Windows.Forms.Button
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.DetailButton = New System.Windows.Forms.Button
		Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
		Me.DetailTB = New System.Windows.Forms.TextBox
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.QuitButton = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'MsgL
		'
		Me.MsgL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.MsgL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.MsgL.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.MsgL.Location = New System.Drawing.Point(80, 16)
		Me.MsgL.Name = "MsgL"
		Me.MsgL.Size = New System.Drawing.Size(328, 56)
		Me.MsgL.TabIndex = 0
		Me.MsgL.Text = "Hiba történt!"
		Me.MsgL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'OkButton
		'
		Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.OkButton.Image = CType(resources.GetObject("OkButton.Image"), System.Drawing.Image)
		Me.OkButton.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.OkButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.OkButton.Location = New System.Drawing.Point(8, 88)
		Me.OkButton.Name = "OkButton"
		Me.OkButton.Size = New System.Drawing.Size(80, 23)
		Me.OkButton.TabIndex = 1
		Me.OkButton.Text = "     Folytatás"
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.PictureBox1.Location = New System.Drawing.Point(16, 16)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(64, 56)
		Me.PictureBox1.TabIndex = 2
		Me.PictureBox1.TabStop = False
		'
		'DetailButton
		'
		Me.DetailButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.DetailButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.DetailButton.ImageIndex = 0
		Me.DetailButton.ImageList = Me.ImageList1
		Me.DetailButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.DetailButton.Location = New System.Drawing.Point(344, 88)
		Me.DetailButton.Name = "DetailButton"
		Me.DetailButton.Size = New System.Drawing.Size(72, 23)
		Me.DetailButton.TabIndex = 3
		Me.DetailButton.Text = "Részletek"
		Me.DetailButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.ToolTip1.SetToolTip(Me.DetailButton, "Részletek mutatása")
		'
		'ImageList1
		'
		Me.ImageList1.ImageSize = New System.Drawing.Size(10, 6)
		Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
		'
		'DetailTB
		'
		Me.DetailTB.Location = New System.Drawing.Point(8, 128)
		Me.DetailTB.Multiline = True
		Me.DetailTB.Name = "DetailTB"
		Me.DetailTB.ReadOnly = True
		Me.DetailTB.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.DetailTB.Size = New System.Drawing.Size(408, 120)
		Me.DetailTB.TabIndex = 4
		Me.DetailTB.Text = "Részletek"
		Me.DetailTB.WordWrap = False
		'
		'QuitButton
		'
		Me.QuitButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.QuitButton.Image = CType(resources.GetObject("QuitButton.Image"), System.Drawing.Image)
		Me.QuitButton.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.QuitButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.QuitButton.Location = New System.Drawing.Point(104, 88)
		Me.QuitButton.Name = "QuitButton"
		Me.QuitButton.Size = New System.Drawing.Size(80, 23)
		Me.QuitButton.TabIndex = 5
		Me.QuitButton.Text = "     Kilépés"
		'
		'ErrorForm
		'
		Me.AcceptButton = Me.OkButton
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(424, 258)
		Me.ControlBox = False
		Me.Controls.Add(Me.QuitButton)
		Me.Controls.Add(Me.DetailTB)
		Me.Controls.Add(Me.DetailButton)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.OkButton)
		Me.Controls.Add(Me.MsgL)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Name = "ErrorForm"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Minta Iroda 3 hiba!"
		Me.ResumeLayout(False)

	End Sub

End Class
