<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CenterPicker
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

    'UserControl overrides dispose to clean up the component list.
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

    Friend WithEvents CenterCLB As System.Windows.Forms.CheckedListBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CenterCLB = New System.Windows.Forms.CheckedListBox
        Me.SuspendLayout()
        '
        'CenterCLB
        '
        Me.CenterCLB.BackColor = System.Drawing.Color.LightYellow
        Me.CenterCLB.CheckOnClick = True
        Me.CenterCLB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CenterCLB.Location = New System.Drawing.Point(0, 0)
        Me.CenterCLB.Name = "CenterCLB"
        Me.CenterCLB.Size = New System.Drawing.Size(248, 184)
        Me.CenterCLB.TabIndex = 0
        '
        'CenterPicker
        '
        Me.Controls.Add(Me.CenterCLB)
        Me.Name = "CenterPicker"
        Me.Size = New System.Drawing.Size(248, 184)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
