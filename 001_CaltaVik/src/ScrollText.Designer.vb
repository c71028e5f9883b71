Partial Class ScrollText
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Panel As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tmrScroll = New System.Windows.Forms.Timer(Me.components)
        Me.Panel = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'Panel
        '
        Me.Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel.Location = New System.Drawing.Point(0, 0)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(216, 208)
        Me.Panel.TabIndex = 0
        '
        'ScrollText
        '
        Me.Controls.Add(Me.Panel)
        Me.Name = "ScrollText"
        Me.Size = New System.Drawing.Size(216, 208)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents tmrScroll As System.Windows.Forms.Timer

End Class
