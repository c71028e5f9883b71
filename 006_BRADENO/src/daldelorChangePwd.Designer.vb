<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorChangePwd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents OldPwdL As System.Windows.Forms.Label
    Friend WithEvents OldPwdTB As System.Windows.Forms.TextBox
    Friend WithEvents NewPwd1L As System.Windows.Forms.Label
    Friend WithEvents NewPwd1TB As System.Windows.Forms.TextBox
    Friend WithEvents NewPwd2L As System.Windows.Forms.Label
    Friend WithEvents NewPwd2TB As System.Windows.Forms.TextBox
    Friend WithEvents CancelBTN As System.Windows.Forms.Button
    Friend WithEvents SetBTN As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorChangePwd))
        Me.OldPwdL = New System.Windows.Forms.Label
        Me.OldPwdTB = New System.Windows.Forms.TextBox
        Me.NewPwd1L = New System.Windows.Forms.Label
        Me.NewPwd1TB = New System.Windows.Forms.TextBox
        Me.NewPwd2L = New System.Windows.Forms.Label
        Me.NewPwd2TB = New System.Windows.Forms.TextBox
        Me.CancelBTN = New System.Windows.Forms.Button
        Me.SetBTN = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'OldPwdL
        '
        Me.OldPwdL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OldPwdL.Location = New System.Drawing.Point(8, 19)
        Me.OldPwdL.Name = "OldPwdL"
        Me.OldPwdL.Size = New System.Drawing.Size(168, 16)
        Me.OldPwdL.TabIndex = 0
        Me.OldPwdL.Text = "Régi jelszó:"
        '
        'OldPwdTB
        '
        Me.OldPwdTB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.OldPwdTB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.OldPwdTB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OldPwdTB.Location = New System.Drawing.Point(128, 16)
        Me.OldPwdTB.Name = "OldPwdTB"
        Me.OldPwdTB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.OldPwdTB.Size = New System.Drawing.Size(184, 21)
        Me.OldPwdTB.TabIndex = 1
        Me.OldPwdTB.Text = ""
        '
        'NewPwd1L
        '
        Me.NewPwd1L.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NewPwd1L.Location = New System.Drawing.Point(8, 51)
        Me.NewPwd1L.Name = "NewPwd1L"
        Me.NewPwd1L.Size = New System.Drawing.Size(100, 16)
        Me.NewPwd1L.TabIndex = 2
        Me.NewPwd1L.Text = "Új jelszó:"
        '
        'NewPwd1TB
        '
        Me.NewPwd1TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.NewPwd1TB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NewPwd1TB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NewPwd1TB.Location = New System.Drawing.Point(128, 48)
        Me.NewPwd1TB.Name = "NewPwd1TB"
        Me.NewPwd1TB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NewPwd1TB.Size = New System.Drawing.Size(184, 21)
        Me.NewPwd1TB.TabIndex = 3
        Me.NewPwd1TB.Text = ""
        '
        'NewPwd2L
        '
        Me.NewPwd2L.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NewPwd2L.Location = New System.Drawing.Point(8, 83)
        Me.NewPwd2L.Name = "NewPwd2L"
        Me.NewPwd2L.Size = New System.Drawing.Size(128, 16)
        Me.NewPwd2L.TabIndex = 4
        Me.NewPwd2L.Text = "Új jelszó megerősítése:"
        '
        'NewPwd2TB
        '
        Me.NewPwd2TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.NewPwd2TB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NewPwd2TB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NewPwd2TB.Location = New System.Drawing.Point(128, 80)
        Me.NewPwd2TB.Name = "NewPwd2TB"
        Me.NewPwd2TB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NewPwd2TB.Size = New System.Drawing.Size(184, 21)
        Me.NewPwd2TB.TabIndex = 5
        Me.NewPwd2TB.Text = ""
        '
        'CancelBTN
        '
        Me.CancelBTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CancelBTN.Image = CType(resources.GetObject("CancelBTN.Image"), System.Drawing.Image)
        Me.CancelBTN.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.CancelBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelBTN.Location = New System.Drawing.Point(169, 120)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelBTN.TabIndex = 16
        Me.CancelBTN.Text = "     Mégsem"
        '
        'SetBTN
        '
        Me.SetBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SetBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SetBTN.Image = CType(resources.GetObject("SetBTN.Image"), System.Drawing.Image)
        Me.SetBTN.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.SetBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SetBTN.Location = New System.Drawing.Point(65, 120)
        Me.SetBTN.Name = "SetBTN"
        Me.SetBTN.Size = New System.Drawing.Size(88, 24)
        Me.SetBTN.TabIndex = 15
        Me.SetBTN.Text = "     OK"
        '
        'daldelorChangePwd
        '
        Me.AcceptButton = Me.SetBTN
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.CancelBTN
        Me.ClientSize = New System.Drawing.Size(322, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelBTN)
        Me.Controls.Add(Me.SetBTN)
        Me.Controls.Add(Me.NewPwd2TB)
        Me.Controls.Add(Me.NewPwd2L)
        Me.Controls.Add(Me.NewPwd1TB)
        Me.Controls.Add(Me.NewPwd1L)
        Me.Controls.Add(Me.OldPwdTB)
        Me.Controls.Add(Me.OldPwdL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "daldelorChangePwd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jelszómódosítás"
        Me.ResumeLayout(False)

    End Sub

End Class
