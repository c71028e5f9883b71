Partial Class MiteniaCommForm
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

  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents MessageLabel As System.Windows.Forms.Label

  ' Connection to CaltaVik
  Friend WithEvents connection As System.Data.SqlClient.SqlConnection
  Friend WithEvents Panel1 As System.Windows.Forms.Panel

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer
  Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MiteniaCommForm))
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.MessageLabel = New System.Windows.Forms.Label
    Me.connection = New System.Data.SqlClient.SqlConnection
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(16, 16)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox1.TabIndex = 0
    Me.PictureBox1.TabStop = False
    '
    'MessageLabel
    '
    Me.MessageLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.MessageLabel.Location = New System.Drawing.Point(80, 24)
    Me.MessageLabel.Name = "MessageLabel"
    Me.MessageLabel.Size = New System.Drawing.Size(232, 23)
    Me.MessageLabel.TabIndex = 1
    Me.MessageLabel.Text = "Bejelentkezés a Nutrára..."
    Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
    '
    'connection
    '
    '
    'Panel1
    '
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Controls.Add(Me.MessageLabel)
    Me.Panel1.Controls.Add(Me.PictureBox1)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(322, 80)
    Me.Panel1.TabIndex = 2
    '
    'ImageList1
    '
    Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
    Me.ImageList1.ImageSize = New System.Drawing.Size(48, 48)
    Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
    '
    'MiteniaCommForm
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.ClientSize = New System.Drawing.Size(322, 80)
    Me.ControlBox = False
    Me.Controls.Add(Me.Panel1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Name = "MiteniaCommForm"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Mitenia kommunikáció"
    Me.TopMost = True
    Me.Panel1.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

End Class
