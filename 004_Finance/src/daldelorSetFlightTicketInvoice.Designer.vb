<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class daldelorSetFlightTicketInvoice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents center_FTinvoicePretence As System.Windows.Forms.CheckBox
    Friend WithEvents center_FTinvoiceRealizeService As System.Windows.Forms.CheckBox
    Friend WithEvents center_FTinvoicePassanger As System.Windows.Forms.CheckBox
    Friend WithEvents center_FTinvoiceNumber As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents MegseButton As System.Windows.Forms.Button
    Friend WithEvents center_FTInvoiceRoute As System.Windows.Forms.CheckBox
    Friend WithEvents center_FTInvoiceComment As System.Windows.Forms.CheckBox
    Friend WithEvents center_FTInvoiceAirline As System.Windows.Forms.CheckBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorSetFlightTicketInvoice))
        Me.center_FTinvoicePretence = New System.Windows.Forms.CheckBox
        Me.center_FTinvoiceRealizeService = New System.Windows.Forms.CheckBox
        Me.center_FTinvoicePassanger = New System.Windows.Forms.CheckBox
        Me.center_FTinvoiceNumber = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.OkButton = New System.Windows.Forms.Button
        Me.MegseButton = New System.Windows.Forms.Button
        Me.center_FTInvoiceRoute = New System.Windows.Forms.CheckBox
        Me.center_FTInvoiceComment = New System.Windows.Forms.CheckBox
        Me.center_FTInvoiceAirline = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'center_FTinvoicePretence
        '
        Me.center_FTinvoicePretence.Location = New System.Drawing.Point(24, 144)
        Me.center_FTinvoicePretence.Name = "center_FTinvoicePretence"
        Me.center_FTinvoicePretence.Size = New System.Drawing.Size(64, 24)
        Me.center_FTinvoicePretence.TabIndex = 9
        Me.center_FTinvoicePretence.Tag = "INPUT"
        Me.center_FTinvoicePretence.Text = "Jogcím"
        '
        'center_FTinvoiceRealizeService
        '
        Me.center_FTinvoiceRealizeService.Location = New System.Drawing.Point(24, 120)
        Me.center_FTinvoiceRealizeService.Name = "center_FTinvoiceRealizeService"
        Me.center_FTinvoiceRealizeService.Size = New System.Drawing.Size(88, 24)
        Me.center_FTinvoiceRealizeService.TabIndex = 8
        Me.center_FTinvoiceRealizeService.Tag = "INPUT"
        Me.center_FTinvoiceRealizeService.Text = "Számlaelem"
        '
        'center_FTinvoicePassanger
        '
        Me.center_FTinvoicePassanger.Location = New System.Drawing.Point(24, 96)
        Me.center_FTinvoicePassanger.Name = "center_FTinvoicePassanger"
        Me.center_FTinvoicePassanger.Size = New System.Drawing.Size(72, 24)
        Me.center_FTinvoicePassanger.TabIndex = 7
        Me.center_FTinvoicePassanger.Tag = "INPUT"
        Me.center_FTinvoicePassanger.Text = "Utasnév"
        '
        'center_FTinvoiceNumber
        '
        Me.center_FTinvoiceNumber.Location = New System.Drawing.Point(24, 48)
        Me.center_FTinvoiceNumber.Name = "center_FTinvoiceNumber"
        Me.center_FTinvoiceNumber.Size = New System.Drawing.Size(80, 24)
        Me.center_FTinvoiceNumber.TabIndex = 6
        Me.center_FTinvoiceNumber.Tag = "INPUT"
        Me.center_FTinvoiceNumber.Text = "Jegyszám"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 40)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Kérem válassza ki, hogy mely információk jelenjenek meg a számla tételeiben!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OkButton
        '
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkButton.Image = CType(resources.GetObject("OkButton.Image"), System.Drawing.Image)
        Me.OkButton.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.OkButton.Location = New System.Drawing.Point(168, 136)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(80, 23)
        Me.OkButton.TabIndex = 11
        Me.OkButton.Text = "    OK"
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
        Me.MegseButton.TabIndex = 12
        Me.MegseButton.Text = "    Mégse"
        '
        'center_FTInvoiceRoute
        '
        Me.center_FTInvoiceRoute.Location = New System.Drawing.Point(24, 168)
        Me.center_FTInvoiceRoute.Name = "center_FTInvoiceRoute"
        Me.center_FTInvoiceRoute.Size = New System.Drawing.Size(64, 24)
        Me.center_FTInvoiceRoute.TabIndex = 13
        Me.center_FTInvoiceRoute.Tag = "INPUT"
        Me.center_FTInvoiceRoute.Text = "Útvonal"
        '
        'center_FTInvoiceComment
        '
        Me.center_FTInvoiceComment.Location = New System.Drawing.Point(24, 192)
        Me.center_FTInvoiceComment.Name = "center_FTInvoiceComment"
        Me.center_FTInvoiceComment.Size = New System.Drawing.Size(120, 24)
        Me.center_FTInvoiceComment.TabIndex = 14
        Me.center_FTInvoiceComment.Tag = "INPUT"
        Me.center_FTInvoiceComment.Text = "Megjegyzés"
        '
        'center_FTInvoiceAirline
        '
        Me.center_FTInvoiceAirline.Location = New System.Drawing.Point(24, 72)
        Me.center_FTInvoiceAirline.Name = "center_FTInvoiceAirline"
        Me.center_FTInvoiceAirline.Size = New System.Drawing.Size(160, 24)
        Me.center_FTInvoiceAirline.TabIndex = 15
        Me.center_FTInvoiceAirline.Tag = "INPUT"
        Me.center_FTInvoiceAirline.Text = "Légitársaság kódja"
        '
        'daldelorSetFlightTicketInvoice
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.MegseButton
        Me.ClientSize = New System.Drawing.Size(256, 232)
        Me.ControlBox = False
        Me.Controls.Add(Me.center_FTInvoiceAirline)
        Me.Controls.Add(Me.center_FTInvoiceComment)
        Me.Controls.Add(Me.center_FTInvoiceRoute)
        Me.Controls.Add(Me.MegseButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.center_FTinvoicePretence)
        Me.Controls.Add(Me.center_FTinvoiceRealizeService)
        Me.Controls.Add(Me.center_FTinvoicePassanger)
        Me.Controls.Add(Me.center_FTinvoiceNumber)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "daldelorSetFlightTicketInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pénzügyi beállítás"
        Me.ResumeLayout(False)

    End Sub

End Class
