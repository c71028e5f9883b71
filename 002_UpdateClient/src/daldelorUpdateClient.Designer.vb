Partial Class daldelorUpdateClient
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents l_waitforstop As System.Windows.Forms.Label
    Friend WithEvents t_waitforstop As System.Windows.Forms.PictureBox
    Friend WithEvents l_readconf As System.Windows.Forms.Label
    Friend WithEvents t_readconf As System.Windows.Forms.PictureBox
    Friend WithEvents l_checkversion As System.Windows.Forms.Label
    Friend WithEvents t_checkversion As System.Windows.Forms.PictureBox
    Friend WithEvents l_checkforupdates As System.Windows.Forms.Label
    Friend WithEvents t_checkforupdates As System.Windows.Forms.PictureBox
    Friend WithEvents c_checkforupdates As System.Windows.Forms.PictureBox
    Friend WithEvents DetailTB As System.Windows.Forms.TextBox
    Friend WithEvents DetailButton As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents c_waitforstop As System.Windows.Forms.PictureBox
    Friend WithEvents c_readconf As System.Windows.Forms.PictureBox
    Friend WithEvents c_checkversion As System.Windows.Forms.PictureBox
    Friend WithEvents l_installupdate As System.Windows.Forms.Label
    Friend WithEvents t_installupdate As System.Windows.Forms.PictureBox
    Friend WithEvents c_installupdate As System.Windows.Forms.PictureBox
    Friend WithEvents l_startnu As System.Windows.Forms.Label
    Friend WithEvents c_startnu As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorUpdateClient))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.l_waitforstop = New System.Windows.Forms.Label
        Me.t_waitforstop = New System.Windows.Forms.PictureBox
        Me.l_readconf = New System.Windows.Forms.Label
        Me.t_readconf = New System.Windows.Forms.PictureBox
        Me.l_checkversion = New System.Windows.Forms.Label
        Me.t_checkversion = New System.Windows.Forms.PictureBox
        Me.l_checkforupdates = New System.Windows.Forms.Label
        Me.t_checkforupdates = New System.Windows.Forms.PictureBox
        Me.c_checkforupdates = New System.Windows.Forms.PictureBox
        Me.DetailTB = New System.Windows.Forms.TextBox
        Me.DetailButton = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.l_installupdate = New System.Windows.Forms.Label
        Me.l_startnu = New System.Windows.Forms.Label
        Me.c_waitforstop = New System.Windows.Forms.PictureBox
        Me.c_readconf = New System.Windows.Forms.PictureBox
        Me.c_checkversion = New System.Windows.Forms.PictureBox
        Me.t_installupdate = New System.Windows.Forms.PictureBox
        Me.c_installupdate = New System.Windows.Forms.PictureBox
        Me.c_startnu = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(90, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(120, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Nagy Utazás 3"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(120, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(328, 32)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Automatikus frissítés"
        '
        'l_waitforstop
        '
        Me.l_waitforstop.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.l_waitforstop.Location = New System.Drawing.Point(8, 120)
        Me.l_waitforstop.Name = "l_waitforstop"
        Me.l_waitforstop.Size = New System.Drawing.Size(288, 16)
        Me.l_waitforstop.TabIndex = 3
        Me.l_waitforstop.Text = "Nagy Utazás leállítása ..."
        '
        't_waitforstop
        '
        Me.t_waitforstop.Image = CType(resources.GetObject("t_waitforstop.Image"), System.Drawing.Image)
        Me.t_waitforstop.Location = New System.Drawing.Point(320, 120)
        Me.t_waitforstop.Name = "t_waitforstop"
        Me.t_waitforstop.Size = New System.Drawing.Size(16, 16)
        Me.t_waitforstop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.t_waitforstop.TabIndex = 4
        Me.t_waitforstop.TabStop = False
        Me.t_waitforstop.Visible = False
        '
        'l_readconf
        '
        Me.l_readconf.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.l_readconf.Location = New System.Drawing.Point(8, 144)
        Me.l_readconf.Name = "l_readconf"
        Me.l_readconf.Size = New System.Drawing.Size(312, 16)
        Me.l_readconf.TabIndex = 5
        Me.l_readconf.Text = "Konfigurációs file beolvasása (bradeno.cfg) ..."
        '
        't_readconf
        '
        Me.t_readconf.Image = CType(resources.GetObject("t_readconf.Image"), System.Drawing.Image)
        Me.t_readconf.Location = New System.Drawing.Point(320, 144)
        Me.t_readconf.Name = "t_readconf"
        Me.t_readconf.Size = New System.Drawing.Size(16, 16)
        Me.t_readconf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.t_readconf.TabIndex = 6
        Me.t_readconf.TabStop = False
        Me.t_readconf.Visible = False
        '
        'l_checkversion
        '
        Me.l_checkversion.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.l_checkversion.Location = New System.Drawing.Point(8, 168)
        Me.l_checkversion.Name = "l_checkversion"
        Me.l_checkversion.Size = New System.Drawing.Size(312, 16)
        Me.l_checkversion.TabIndex = 7
        Me.l_checkversion.Text = "Jelenlegi verzió ellenőrzése ..."
        '
        't_checkversion
        '
        Me.t_checkversion.Image = CType(resources.GetObject("t_checkversion.Image"), System.Drawing.Image)
        Me.t_checkversion.Location = New System.Drawing.Point(320, 168)
        Me.t_checkversion.Name = "t_checkversion"
        Me.t_checkversion.Size = New System.Drawing.Size(16, 16)
        Me.t_checkversion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.t_checkversion.TabIndex = 8
        Me.t_checkversion.TabStop = False
        Me.t_checkversion.Visible = False
        '
        'l_checkforupdates
        '
        Me.l_checkforupdates.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.l_checkforupdates.Location = New System.Drawing.Point(8, 192)
        Me.l_checkforupdates.Name = "l_checkforupdates"
        Me.l_checkforupdates.Size = New System.Drawing.Size(304, 16)
        Me.l_checkforupdates.TabIndex = 9
        Me.l_checkforupdates.Text = "Frissítések keresése ..."
        '
        't_checkforupdates
        '
        Me.t_checkforupdates.Image = CType(resources.GetObject("t_checkforupdates.Image"), System.Drawing.Image)
        Me.t_checkforupdates.Location = New System.Drawing.Point(320, 192)
        Me.t_checkforupdates.Name = "t_checkforupdates"
        Me.t_checkforupdates.Size = New System.Drawing.Size(16, 16)
        Me.t_checkforupdates.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.t_checkforupdates.TabIndex = 10
        Me.t_checkforupdates.TabStop = False
        Me.t_checkforupdates.Visible = False
        '
        'c_checkforupdates
        '
        Me.c_checkforupdates.Image = CType(resources.GetObject("c_checkforupdates.Image"), System.Drawing.Image)
        Me.c_checkforupdates.Location = New System.Drawing.Point(320, 192)
        Me.c_checkforupdates.Name = "c_checkforupdates"
        Me.c_checkforupdates.Size = New System.Drawing.Size(16, 16)
        Me.c_checkforupdates.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.c_checkforupdates.TabIndex = 11
        Me.c_checkforupdates.TabStop = False
        Me.c_checkforupdates.Visible = False
        '
        'DetailTB
        '
        Me.DetailTB.BackColor = System.Drawing.SystemColors.Control
        Me.DetailTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DetailTB.Location = New System.Drawing.Point(0, 312)
        Me.DetailTB.Multiline = True
        Me.DetailTB.Name = "DetailTB"
        Me.DetailTB.ReadOnly = True
        Me.DetailTB.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DetailTB.Size = New System.Drawing.Size(402, 152)
        Me.DetailTB.TabIndex = 12
        Me.DetailTB.Text = ""
        '
        'DetailButton
        '
        Me.DetailButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DetailButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DetailButton.ImageIndex = 0
        Me.DetailButton.ImageList = Me.ImageList1
        Me.DetailButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DetailButton.Location = New System.Drawing.Point(320, 264)
        Me.DetailButton.Name = "DetailButton"
        Me.DetailButton.Size = New System.Drawing.Size(72, 23)
        Me.DetailButton.TabIndex = 13
        Me.DetailButton.Text = "Részletek"
        Me.DetailButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DetailButton.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(10, 6)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'l_installupdate
        '
        Me.l_installupdate.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.l_installupdate.Location = New System.Drawing.Point(8, 216)
        Me.l_installupdate.Name = "l_installupdate"
        Me.l_installupdate.Size = New System.Drawing.Size(304, 16)
        Me.l_installupdate.TabIndex = 14
        Me.l_installupdate.Text = "Frissítés(ek) telepítése ..."
        '
        'l_startnu
        '
        Me.l_startnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.l_startnu.Location = New System.Drawing.Point(8, 240)
        Me.l_startnu.Name = "l_startnu"
        Me.l_startnu.Size = New System.Drawing.Size(208, 16)
        Me.l_startnu.TabIndex = 15
        Me.l_startnu.Text = "Nagy Utazás újraindítása ..."
        '
        'c_waitforstop
        '
        Me.c_waitforstop.Image = CType(resources.GetObject("c_waitforstop.Image"), System.Drawing.Image)
        Me.c_waitforstop.Location = New System.Drawing.Point(320, 120)
        Me.c_waitforstop.Name = "c_waitforstop"
        Me.c_waitforstop.Size = New System.Drawing.Size(16, 16)
        Me.c_waitforstop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.c_waitforstop.TabIndex = 16
        Me.c_waitforstop.TabStop = False
        Me.c_waitforstop.Visible = False
        '
        'c_readconf
        '
        Me.c_readconf.Image = CType(resources.GetObject("c_readconf.Image"), System.Drawing.Image)
        Me.c_readconf.Location = New System.Drawing.Point(320, 144)
        Me.c_readconf.Name = "c_readconf"
        Me.c_readconf.Size = New System.Drawing.Size(16, 16)
        Me.c_readconf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.c_readconf.TabIndex = 17
        Me.c_readconf.TabStop = False
        Me.c_readconf.Visible = False
        '
        'c_checkversion
        '
        Me.c_checkversion.Image = CType(resources.GetObject("c_checkversion.Image"), System.Drawing.Image)
        Me.c_checkversion.Location = New System.Drawing.Point(320, 168)
        Me.c_checkversion.Name = "c_checkversion"
        Me.c_checkversion.Size = New System.Drawing.Size(16, 16)
        Me.c_checkversion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.c_checkversion.TabIndex = 18
        Me.c_checkversion.TabStop = False
        Me.c_checkversion.Visible = False
        '
        't_installupdate
        '
        Me.t_installupdate.Image = CType(resources.GetObject("t_installupdate.Image"), System.Drawing.Image)
        Me.t_installupdate.Location = New System.Drawing.Point(320, 216)
        Me.t_installupdate.Name = "t_installupdate"
        Me.t_installupdate.Size = New System.Drawing.Size(16, 16)
        Me.t_installupdate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.t_installupdate.TabIndex = 19
        Me.t_installupdate.TabStop = False
        Me.t_installupdate.Visible = False
        '
        'c_installupdate
        '
        Me.c_installupdate.Image = CType(resources.GetObject("c_installupdate.Image"), System.Drawing.Image)
        Me.c_installupdate.Location = New System.Drawing.Point(320, 216)
        Me.c_installupdate.Name = "c_installupdate"
        Me.c_installupdate.Size = New System.Drawing.Size(16, 16)
        Me.c_installupdate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.c_installupdate.TabIndex = 20
        Me.c_installupdate.TabStop = False
        Me.c_installupdate.Visible = False
        '
        'c_startnu
        '
        Me.c_startnu.Image = CType(resources.GetObject("c_startnu.Image"), System.Drawing.Image)
        Me.c_startnu.Location = New System.Drawing.Point(320, 240)
        Me.c_startnu.Name = "c_startnu"
        Me.c_startnu.Size = New System.Drawing.Size(16, 16)
        Me.c_startnu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.c_startnu.TabIndex = 21
        Me.c_startnu.TabStop = False
        Me.c_startnu.Visible = False
        '
        'daldelorUpdateClient
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(402, 464)
        Me.ControlBox = False
        Me.Controls.Add(Me.c_startnu)
        Me.Controls.Add(Me.c_installupdate)
        Me.Controls.Add(Me.c_checkversion)
        Me.Controls.Add(Me.c_readconf)
        Me.Controls.Add(Me.c_waitforstop)
        Me.Controls.Add(Me.l_startnu)
        Me.Controls.Add(Me.l_installupdate)
        Me.Controls.Add(Me.DetailButton)
        Me.Controls.Add(Me.DetailTB)
        Me.Controls.Add(Me.l_checkforupdates)
        Me.Controls.Add(Me.t_checkversion)
        Me.Controls.Add(Me.l_checkversion)
        Me.Controls.Add(Me.t_readconf)
        Me.Controls.Add(Me.l_readconf)
        Me.Controls.Add(Me.t_waitforstop)
        Me.Controls.Add(Me.l_waitforstop)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.c_checkforupdates)
        Me.Controls.Add(Me.t_checkforupdates)
        Me.Controls.Add(Me.t_installupdate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "daldelorUpdateClient"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NU3 Frissítés (v1.1)"
        Me.ResumeLayout(False)

    End Sub

End Class
