Partial Class daldelorUpdateAlert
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

    Friend WithEvents MessageLBL As System.Windows.Forms.Label
    Friend WithEvents UpdateBTN As System.Windows.Forms.Button
    Friend WithEvents LaterBTN As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MessageLBL = New System.Windows.Forms.Label
        Me.UpdateBTN = New System.Windows.Forms.Button
        Me.LaterBTN = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'MessageLBL
        '
        Me.MessageLBL.Location = New System.Drawing.Point(12, 12)
        Me.MessageLBL.Name = "MessageLBL"
        Me.MessageLBL.Size = New System.Drawing.Size(360, 48)
        Me.MessageLBL.TabIndex = 0
        Me.MessageLBL.Text = "A programnak új verziója érhető el. A frissítéshez a program kilép, majd a frissítés után újraindul."
        '
        'UpdateBTN
        '
        Me.UpdateBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.UpdateBTN.Location = New System.Drawing.Point(184, 68)
        Me.UpdateBTN.Name = "UpdateBTN"
        Me.UpdateBTN.Size = New System.Drawing.Size(90, 23)
        Me.UpdateBTN.TabIndex = 1
        Me.UpdateBTN.Text = "Frissítés most"
        '
        'LaterBTN
        '
        Me.LaterBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LaterBTN.Location = New System.Drawing.Point(282, 68)
        Me.LaterBTN.Name = "LaterBTN"
        Me.LaterBTN.Size = New System.Drawing.Size(90, 23)
        Me.LaterBTN.TabIndex = 2
        Me.LaterBTN.Text = "Később"
        '
        'daldelorUpdateAlert
        '
        Me.AcceptButton = Me.UpdateBTN
        Me.CancelButton = Me.LaterBTN
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(384, 100)
        Me.Controls.Add(Me.LaterBTN)
        Me.Controls.Add(Me.UpdateBTN)
        Me.Controls.Add(Me.MessageLBL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "daldelorUpdateAlert"
        Me.Text = "Frissítés"
        Me.ResumeLayout(False)

    End Sub

End Class
