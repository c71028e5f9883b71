Partial Class daldelorChangeTokenStatus
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FromTB As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToTB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StatusCB As System.Windows.Forms.ComboBox
    Friend WithEvents SetBTN As System.Windows.Forms.Button
    Friend WithEvents CancelBTN As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.FromTB = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToTB = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.StatusCB = New System.Windows.Forms.ComboBox
        Me.SetBTN = New System.Windows.Forms.Button
        Me.CancelBTN = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sorszámtól:"
        Me.FromTB.BackColor = System.Drawing.Color.LightYellow
        Me.FromTB.Location = New System.Drawing.Point(136, 8)
        Me.FromTB.MaxLength = 50
        Me.FromTB.Name = "FromTB"
        Me.FromTB.Size = New System.Drawing.Size(160, 20)
        Me.FromTB.TabIndex = 1
        Me.Label2.Location = New System.Drawing.Point(8, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Sorszámig:"
        Me.ToTB.BackColor = System.Drawing.Color.LightYellow
        Me.ToTB.Location = New System.Drawing.Point(136, 34)
        Me.ToTB.MaxLength = 50
        Me.ToTB.Name = "ToTB"
        Me.ToTB.Size = New System.Drawing.Size(160, 20)
        Me.ToTB.TabIndex = 3
        Me.Label3.Location = New System.Drawing.Point(8, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Új állapot:"
        Me.StatusCB.BackColor = System.Drawing.Color.LightYellow
        Me.StatusCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusCB.Location = New System.Drawing.Point(136, 60)
        Me.StatusCB.Name = "StatusCB"
        Me.StatusCB.Size = New System.Drawing.Size(160, 21)
        Me.StatusCB.TabIndex = 5
        Me.SetBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SetBTN.Location = New System.Drawing.Point(136, 92)
        Me.SetBTN.Name = "SetBTN"
        Me.SetBTN.Size = New System.Drawing.Size(76, 23)
        Me.SetBTN.TabIndex = 6
        Me.SetBTN.Text = "Módosítás"
        Me.CancelBTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBTN.Location = New System.Drawing.Point(220, 92)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(76, 23)
        Me.CancelBTN.TabIndex = 7
        Me.CancelBTN.Text = "Mégse"
        Me.AcceptButton = Me.SetBTN
        Me.CancelButton = Me.CancelBTN
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(306, 124)
        Me.Controls.Add(Me.CancelBTN)
        Me.Controls.Add(Me.SetBTN)
        Me.Controls.Add(Me.StatusCB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ToTB)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FromTB)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "daldelorChangeTokenStatus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Utalványok módosítása"
        Me.ResumeLayout(False)

    End Sub

End Class
