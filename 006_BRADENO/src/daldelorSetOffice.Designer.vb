Partial Class daldelorSetOffice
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents AllOffice As System.Windows.Forms.CheckBox
    Friend WithEvents CancelBTN As System.Windows.Forms.Button
    Friend WithEvents SetBTN As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OfficeNameLB As System.Windows.Forms.ListBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorSetOffice))
        Me.AllOffice = New System.Windows.Forms.CheckBox
        Me.OfficeNameLB = New System.Windows.Forms.ListBox
        Me.CancelBTN = New System.Windows.Forms.Button
        Me.SetBTN = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'AllOffice
        '
        Me.AllOffice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AllOffice.Location = New System.Drawing.Point(8, 168)
        Me.AllOffice.Name = "AllOffice"
        Me.AllOffice.Size = New System.Drawing.Size(92, 24)
        Me.AllOffice.TabIndex = 17
        Me.AllOffice.Text = "Összes iroda"
        '
        'OfficeNameLB
        '
        Me.OfficeNameLB.BackColor = System.Drawing.Color.LightYellow
        Me.OfficeNameLB.DisplayMember = "office_UniId"
        Me.OfficeNameLB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OfficeNameLB.Location = New System.Drawing.Point(8, 24)
        Me.OfficeNameLB.Name = "OfficeNameLB"
        Me.OfficeNameLB.Size = New System.Drawing.Size(360, 147)
        Me.OfficeNameLB.TabIndex = 16
        Me.OfficeNameLB.ValueMember = "office_UniId"
        '
        'CancelBTN
        '
        Me.CancelBTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CancelBTN.Image = CType(resources.GetObject("CancelBTN.Image"), System.Drawing.Image)
        Me.CancelBTN.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.CancelBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelBTN.Location = New System.Drawing.Point(280, 192)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelBTN.TabIndex = 15
        Me.CancelBTN.Text = "     Mégsem"
        '
        'SetBTN
        '
        Me.SetBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SetBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SetBTN.Image = CType(resources.GetObject("SetBTN.Image"), System.Drawing.Image)
        Me.SetBTN.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.SetBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SetBTN.Location = New System.Drawing.Point(184, 192)
        Me.SetBTN.Name = "SetBTN"
        Me.SetBTN.Size = New System.Drawing.Size(88, 24)
        Me.SetBTN.TabIndex = 14
        Me.SetBTN.Text = "     OK"
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Irodák:"
        '
        'daldelorSetOffice
        '
        Me.AcceptButton = Me.SetBTN
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.CancelBTN
        Me.ClientSize = New System.Drawing.Size(378, 224)
        Me.Controls.Add(Me.OfficeNameLB)
        Me.Controls.Add(Me.CancelBTN)
        Me.Controls.Add(Me.SetBTN)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AllOffice)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "daldelorSetOffice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Irodaváltás"
        Me.ResumeLayout(False)

    End Sub

End Class
