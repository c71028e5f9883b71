<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorSetFapadTicketInvoice
    Inherits System.Windows.Forms.Form

    Friend WithEvents center_FPInvoiceRoute As System.Windows.Forms.CheckBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents MegseButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents center_FPinvoiceNumber As System.Windows.Forms.CheckBox
    Friend WithEvents center_FPinvoiceAirline As System.Windows.Forms.CheckBox
    Friend WithEvents center_FPinvoicePassanger As System.Windows.Forms.CheckBox
    Friend WithEvents center_FPinvoiceRealizeService As System.Windows.Forms.CheckBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorSetFapadTicketInvoice))
        Me.center_FPInvoiceRoute = New System.Windows.Forms.CheckBox
        Me.MegseButton = New System.Windows.Forms.Button
        Me.OkButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.center_FPinvoiceAirline = New System.Windows.Forms.CheckBox
        Me.center_FPinvoiceRealizeService = New System.Windows.Forms.CheckBox
        Me.center_FPinvoicePassanger = New System.Windows.Forms.CheckBox
        Me.center_FPinvoiceNumber = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'center_FPInvoiceRoute
        '
        Me.center_FPInvoiceRoute.Location = New System.Drawing.Point(24, 144)
        Me.center_FPInvoiceRoute.Name = "center_FPInvoiceRoute"
        Me.center_FPInvoiceRoute.Size = New System.Drawing.Size(64, 24)
        Me.center_FPInvoiceRoute.TabIndex = 22
        Me.center_FPInvoiceRoute.Tag = "INPUT"
        Me.center_FPInvoiceRoute.Text = "Útvonal"
        '
        'MegseButton
        '
        Me.MegseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.MegseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MegseButton.Image = CType(resources.GetObject("MegseButton.Image"), System.Drawing.Image)
        Me.MegseButton.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.MegseButton.Location = New System.Drawing.Point(168, 168)
        Me.MegseButton.Name = "MegseButton"
        Me.MegseButton.Size = New System.Drawing.Size(80, 23)
        Me.MegseButton.TabIndex = 21
        Me.MegseButton.Text = "    Mégse"
        '
        'OkButton
        '
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkButton.Image = CType(resources.GetObject("OkButton.Image"), System.Drawing.Image)
        Me.OkButton.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.OkButton.Location = New System.Drawing.Point(168, 136)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(80, 23)
        Me.OkButton.TabIndex = 20
        Me.OkButton.Text = "    OK"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 40)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Kérem válassza ki, hogy mely információk jelenjenek meg a számla tételeiben!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'center_FPinvoiceAirline
        '
        Me.center_FPinvoiceAirline.Location = New System.Drawing.Point(24, 120)
        Me.center_FPinvoiceAirline.Name = "center_FPinvoiceAirline"
        Me.center_FPinvoiceAirline.Size = New System.Drawing.Size(120, 24)
        Me.center_FPinvoiceAirline.TabIndex = 18
        Me.center_FPinvoiceAirline.Tag = "INPUT"
        Me.center_FPinvoiceAirline.Text = "Légitársaság"
        '
        'center_FPinvoiceRealizeService
        '
        Me.center_FPinvoiceRealizeService.Location = New System.Drawing.Point(24, 48)
        Me.center_FPinvoiceRealizeService.Name = "center_FPinvoiceRealizeService"
        Me.center_FPinvoiceRealizeService.Size = New System.Drawing.Size(88, 24)
        Me.center_FPinvoiceRealizeService.TabIndex = 17
        Me.center_FPinvoiceRealizeService.Tag = "INPUT"
        Me.center_FPinvoiceRealizeService.Text = "Számlaelem"
        '
        'center_FPinvoicePassanger
        '
        Me.center_FPinvoicePassanger.Location = New System.Drawing.Point(24, 96)
        Me.center_FPinvoicePassanger.Name = "center_FPinvoicePassanger"
        Me.center_FPinvoicePassanger.Size = New System.Drawing.Size(144, 24)
        Me.center_FPinvoicePassanger.TabIndex = 16
        Me.center_FPinvoicePassanger.Tag = "INPUT"
        Me.center_FPinvoicePassanger.Text = "Utasnév"
        '
        'center_FPinvoiceNumber
        '
        Me.center_FPinvoiceNumber.Location = New System.Drawing.Point(24, 72)
        Me.center_FPinvoiceNumber.Name = "center_FPinvoiceNumber"
        Me.center_FPinvoiceNumber.Size = New System.Drawing.Size(152, 24)
        Me.center_FPinvoiceNumber.TabIndex = 15
        Me.center_FPinvoiceNumber.Tag = "INPUT"
        Me.center_FPinvoiceNumber.Text = "Rekord lokátor"
        '
        'daldelorSetFapadTicketInvoice
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.MegseButton
        Me.ClientSize = New System.Drawing.Size(256, 200)
        Me.ControlBox = False
        Me.Controls.Add(Me.center_FPInvoiceRoute)
        Me.Controls.Add(Me.MegseButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.center_FPinvoiceAirline)
        Me.Controls.Add(Me.center_FPinvoiceRealizeService)
        Me.Controls.Add(Me.center_FPinvoicePassanger)
        Me.Controls.Add(Me.center_FPinvoiceNumber)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "daldelorSetFapadTicketInvoice"
        Me.Text = "daldelorSetFapadTicketInvoice"
        Me.ResumeLayout(False)

    End Sub

End Class
