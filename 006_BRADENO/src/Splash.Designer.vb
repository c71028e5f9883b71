Partial Class Splash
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

    Friend WithEvents TitleLBL As System.Windows.Forms.Label
    Friend WithEvents VersionLBL As System.Windows.Forms.Label
    Friend WithEvents StepLBL As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TitleLBL = New System.Windows.Forms.Label
        Me.VersionLBL = New System.Windows.Forms.Label
        Me.StepLBL = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TitleLBL
        '
        Me.TitleLBL.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TitleLBL.Location = New System.Drawing.Point(16, 24)
        Me.TitleLBL.Name = "TitleLBL"
        Me.TitleLBL.Size = New System.Drawing.Size(368, 40)
        Me.TitleLBL.TabIndex = 0
        Me.TitleLBL.Text = "QuaveVo 3"
        Me.TitleLBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VersionLBL
        '
        Me.VersionLBL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VersionLBL.Location = New System.Drawing.Point(16, 72)
        Me.VersionLBL.Name = "VersionLBL"
        Me.VersionLBL.Size = New System.Drawing.Size(368, 16)
        Me.VersionLBL.TabIndex = 1
        Me.VersionLBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StepLBL
        '
        Me.StepLBL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StepLBL.Location = New System.Drawing.Point(16, 120)
        Me.StepLBL.Name = "StepLBL"
        Me.StepLBL.Size = New System.Drawing.Size(368, 16)
        Me.StepLBL.TabIndex = 2
        '
        'Splash
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightYellow
        Me.ClientSize = New System.Drawing.Size(400, 152)
        Me.Controls.Add(Me.StepLBL)
        Me.Controls.Add(Me.VersionLBL)
        Me.Controls.Add(Me.TitleLBL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ControlBox = False
        Me.Name = "Splash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QuaveVo 3"
        Me.ResumeLayout(False)

    End Sub

End Class
