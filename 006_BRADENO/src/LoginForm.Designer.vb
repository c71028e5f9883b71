<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents CancelBTN As System.Windows.Forms.Button
    Public WithEvents OkBTN As System.Windows.Forms.Button
    Public WithEvents PasswordTB As System.Windows.Forms.TextBox
    Public WithEvents LoginTB As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LoginForm))
        Me.CancelBTN = New System.Windows.Forms.Button()
        Me.OkBTN = New System.Windows.Forms.Button()
        Me.PasswordTB = New System.Windows.Forms.TextBox()
        Me.LoginTB = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CapsLockLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'CancelBTN
        '
        Me.CancelBTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CancelBTN.Image = CType(resources.GetObject("CancelBTN.Image"), System.Drawing.Image)
        Me.CancelBTN.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.CancelBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelBTN.Location = New System.Drawing.Point(192, 88)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelBTN.TabIndex = 10
        Me.CancelBTN.Text = "     Még&se"
        '
        'OkBTN
        '
        Me.OkBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OkBTN.Image = CType(resources.GetObject("OkBTN.Image"), System.Drawing.Image)
        Me.OkBTN.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.OkBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OkBTN.Location = New System.Drawing.Point(96, 88)
        Me.OkBTN.Name = "OkBTN"
        Me.OkBTN.Size = New System.Drawing.Size(88, 24)
        Me.OkBTN.TabIndex = 9
        Me.OkBTN.Text = "     &OK"
        Me.ToolTip1.SetToolTip(Me.OkBTN, "A kezdéshez kattintson ide.")
        '
        'PasswordTB
        '
        Me.PasswordTB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PasswordTB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PasswordTB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PasswordTB.Location = New System.Drawing.Point(72, 48)
        Me.PasswordTB.Name = "PasswordTB"
        Me.PasswordTB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTB.Size = New System.Drawing.Size(208, 21)
        Me.PasswordTB.TabIndex = 6
        Me.PasswordTB.Text = ""
        '
        'LoginTB
        '
        Me.LoginTB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.LoginTB.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.LoginTB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LoginTB.Location = New System.Drawing.Point(72, 16)
        Me.LoginTB.Name = "LoginTB"
        Me.LoginTB.Size = New System.Drawing.Size(208, 21)
        Me.LoginTB.TabIndex = 0
        Me.LoginTB.Text = ""
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ComboBox1.ItemHeight = 13
        Me.ComboBox1.Location = New System.Drawing.Point(104, 136)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox1.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Login:"
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(16, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Jelszó:"
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Bejelentkezés ide:"
        '
        'CapsLockLabel
        '
        Me.CapsLockLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CapsLockLabel.ForeColor = System.Drawing.Color.Red
        Me.CapsLockLabel.Location = New System.Drawing.Point(8, 72)
        Me.CapsLockLabel.Name = "CapsLockLabel"
        Me.CapsLockLabel.Size = New System.Drawing.Size(280, 16)
        Me.CapsLockLabel.TabIndex = 19
        Me.CapsLockLabel.Text = "A Caps Lock be van kapcsolva!"
        Me.CapsLockLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CapsLockLabel.Visible = False
        '
        'LoginForm
        '
        Me.AcceptButton = Me.OkBTN
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.CancelBTN
        Me.ClientSize = New System.Drawing.Size(298, 167)
        Me.ControlBox = False
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.LoginTB)
        Me.Controls.Add(Me.PasswordTB)
        Me.Controls.Add(Me.CancelBTN)
        Me.Controls.Add(Me.OkBTN)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CapsLockLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "LoginForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bejelentkezés"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CapsLockLabel As System.Windows.Forms.Label

End Class
