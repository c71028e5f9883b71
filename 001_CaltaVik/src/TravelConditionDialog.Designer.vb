Partial Class TravelConditionDialog
	 Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents btOK As System.Windows.Forms.Button
	Friend WithEvents btCancel As System.Windows.Forms.Button
	Friend WithEvents lbTravelConditions As System.Windows.Forms.ListBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.lbTravelConditions = New System.Windows.Forms.ListBox
		Me.btOK = New System.Windows.Forms.Button
		Me.btCancel = New System.Windows.Forms.Button
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.lbTravelConditions)
		Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(328, 344)
		Me.GroupBox1.TabIndex = 1
		Me.GroupBox1.TabStop = False
		'
		'lbTravelConditions
		'
		Me.lbTravelConditions.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
		Me.lbTravelConditions.Location = New System.Drawing.Point(8, 16)
		Me.lbTravelConditions.Name = "lbTravelConditions"
		Me.lbTravelConditions.Size = New System.Drawing.Size(312, 316)
		Me.lbTravelConditions.TabIndex = 1
		'
		'btOK
		'
		Me.btOK.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.btOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btOK.Location = New System.Drawing.Point(176, 360)
		Me.btOK.Name = "btOK"
		Me.btOK.TabIndex = 2
		Me.btOK.Text = "OK"
		'
		'btCancel
		'
		Me.btCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btCancel.Location = New System.Drawing.Point(256, 360)
		Me.btCancel.Name = "btCancel"
		Me.btCancel.TabIndex = 3
		Me.btCancel.Text = "Mégse"
		'
		'TravelConditionDialog
		'
		Me.AcceptButton = Me.btOK
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.btCancel
		Me.ClientSize = New System.Drawing.Size(344, 389)
		Me.Controls.Add(Me.btCancel)
		Me.Controls.Add(Me.btOK)
		Me.Controls.Add(Me.GroupBox1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "TravelConditionDialog"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Utazási feltételek"
		Me.GroupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
