Partial Class daldelorSelectConfigFile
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
    Friend WithEvents LoadBTN As System.Windows.Forms.Button
    Friend WithEvents FilesCB As System.Windows.Forms.ComboBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.LoadBTN = New System.Windows.Forms.Button
        Me.FilesCB = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'LoadBTN
        '
        Me.LoadBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LoadBTN.Location = New System.Drawing.Point(216, 40)
        Me.LoadBTN.Name = "LoadBTN"
        Me.LoadBTN.TabIndex = 1
        Me.LoadBTN.Text = "OK"
        '
        'FilesCB
        '
        Me.FilesCB.BackColor = System.Drawing.Color.LightYellow
        Me.FilesCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FilesCB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FilesCB.Location = New System.Drawing.Point(9, 8)
        Me.FilesCB.Name = "FilesCB"
        Me.FilesCB.Size = New System.Drawing.Size(488, 21)
        Me.FilesCB.TabIndex = 2
        '
        'daldelorSelectConfigFile
        '
        Me.AcceptButton = Me.LoadBTN
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(506, 72)
        Me.Controls.Add(Me.FilesCB)
        Me.Controls.Add(Me.LoadBTN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "daldelorSelectConfigFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Config File"
        Me.ResumeLayout(False)

    End Sub

End Class
