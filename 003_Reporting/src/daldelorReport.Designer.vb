Partial Class daldelorReport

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

    Friend WithEvents HelpLBL As System.Windows.Forms.Label
    Friend WithEvents ReportTV As System.Windows.Forms.TreeView
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SortFieldPanel As System.Windows.Forms.Panel
    Friend WithEvents OKBTN As System.Windows.Forms.Button
    Friend WithEvents DescriptionGB As System.Windows.Forms.GroupBox
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents MainLabel As System.Windows.Forms.Label
    Friend WithEvents CancelBTN As System.Windows.Forms.Button
    Friend WithEvents IdJumpTextBox As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents IdJumpButton As System.Windows.Forms.Button
    Friend WithEvents AllOfficeCB As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorReport))
        Me.ReportTV = New System.Windows.Forms.TreeView
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.FilterPanel = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SortFieldPanel = New System.Windows.Forms.Panel
        Me.OKBTN = New System.Windows.Forms.Button
        Me.DescriptionGB = New System.Windows.Forms.GroupBox
        Me.HelpLBL = New System.Windows.Forms.Label
        Me.MainLabel = New System.Windows.Forms.Label
        Me.CancelBTN = New System.Windows.Forms.Button
        Me.IdJumpButton = New System.Windows.Forms.Button
        Me.IdJumpTextBox = New C1.Win.C1Input.C1TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.AllOfficeCB = New System.Windows.Forms.CheckBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.DescriptionGB.SuspendLayout()
        CType(Me.IdJumpTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ReportTV
        '
        Me.ReportTV.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ReportTV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ReportTV.ImageIndex = -1
        Me.ReportTV.Location = New System.Drawing.Point(8, 32)
        Me.ReportTV.Name = "ReportTV"
        Me.ReportTV.SelectedImageIndex = -1
        Me.ReportTV.Size = New System.Drawing.Size(288, 416)
        Me.ReportTV.TabIndex = 1
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.FilterPanel)
        Me.MainPanel.Controls.Add(Me.GroupBox1)
        Me.MainPanel.Controls.Add(Me.Label2)
        Me.MainPanel.Controls.Add(Me.Label1)
        Me.MainPanel.Controls.Add(Me.SortFieldPanel)
        Me.MainPanel.Location = New System.Drawing.Point(296, 8)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(448, 432)
        Me.MainPanel.TabIndex = 2
        '
        'FilterPanel
        '
        Me.FilterPanel.AutoScroll = True
        Me.FilterPanel.Location = New System.Drawing.Point(8, 16)
        Me.FilterPanel.Name = "FilterPanel"
        Me.FilterPanel.Size = New System.Drawing.Size(432, 408)
        Me.FilterPanel.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 216)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 8)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 224)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Rendezés:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Feltételek:"
        '
        'SortFieldPanel
        '
        Me.SortFieldPanel.AutoScroll = True
        Me.SortFieldPanel.Location = New System.Drawing.Point(8, 240)
        Me.SortFieldPanel.Name = "SortFieldPanel"
        Me.SortFieldPanel.Size = New System.Drawing.Size(392, 112)
        Me.SortFieldPanel.TabIndex = 2
        Me.SortFieldPanel.Visible = False
        '
        'OKBTN
        '
        Me.OKBTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ErrorProvider.SetIconAlignment(Me.OKBTN, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.OKBTN.Location = New System.Drawing.Point(672, 456)
        Me.OKBTN.Name = "OKBTN"
        Me.OKBTN.TabIndex = 4000
        Me.OKBTN.Text = "OK"
        '
        'DescriptionGB
        '
        Me.DescriptionGB.Controls.Add(Me.HelpLBL)
        Me.DescriptionGB.Location = New System.Drawing.Point(8, 448)
        Me.DescriptionGB.Name = "DescriptionGB"
        Me.DescriptionGB.Size = New System.Drawing.Size(656, 64)
        Me.DescriptionGB.TabIndex = 3
        Me.DescriptionGB.TabStop = False
        Me.DescriptionGB.Text = "Súgó"
        '
        'HelpLBL
        '
        Me.HelpLBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HelpLBL.Location = New System.Drawing.Point(3, 16)
        Me.HelpLBL.Name = "HelpLBL"
        Me.HelpLBL.Size = New System.Drawing.Size(650, 45)
        Me.HelpLBL.TabIndex = 0
        '
        'MainLabel
        '
        Me.MainLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MainLabel.Location = New System.Drawing.Point(304, 0)
        Me.MainLabel.Name = "MainLabel"
        Me.MainLabel.Size = New System.Drawing.Size(448, 432)
        Me.MainLabel.TabIndex = 5
        Me.MainLabel.Text = "Kérem várjon, amíg a lista elkészül..."
        Me.MainLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelBTN
        '
        Me.CancelBTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ErrorProvider.SetIconAlignment(Me.CancelBTN, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.CancelBTN.Location = New System.Drawing.Point(672, 488)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.TabIndex = 4001
        Me.CancelBTN.Text = "Mégse"
        '
        'IdJumpButton
        '
        Me.IdJumpButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.IdJumpButton.Location = New System.Drawing.Point(160, 8)
        Me.IdJumpButton.Name = "IdJumpButton"
        Me.IdJumpButton.Size = New System.Drawing.Size(48, 20)
        Me.IdJumpButton.TabIndex = 4003
        Me.IdJumpButton.Text = "Ugrás"
        '
        'IdJumpTextBox
        '
        Me.IdJumpTextBox.BackColor = System.Drawing.Color.LightYellow
        Me.IdJumpTextBox.DataType = GetType(Integer)
        Me.IdJumpTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IdJumpTextBox.FormatType = C1.Win.C1Input.FormatTypeEnum.Integer
        Me.IdJumpTextBox.Location = New System.Drawing.Point(120, 8)
        Me.IdJumpTextBox.MaxLength = 3
        Me.IdJumpTextBox.Name = "IdJumpTextBox"
        Me.IdJumpTextBox.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.IdJumpTextBox.Size = New System.Drawing.Size(40, 19)
        Me.IdJumpTextBox.TabIndex = 4004
        Me.IdJumpTextBox.Tag = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 16)
        Me.Label3.TabIndex = 4005
        Me.Label3.Text = "Kimutatás azonosító:"
        '
        'AllOfficeCB
        '
        Me.AllOfficeCB.Appearance = System.Windows.Forms.Appearance.Button
        Me.AllOfficeCB.Enabled = False
        Me.AllOfficeCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AllOfficeCB.Location = New System.Drawing.Point(216, 8)
        Me.AllOfficeCB.Name = "AllOfficeCB"
        Me.AllOfficeCB.Size = New System.Drawing.Size(80, 20)
        Me.AllOfficeCB.TabIndex = 4006
        Me.AllOfficeCB.Text = "Összes iroda"
        Me.AllOfficeCB.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 520)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(736, 16)
        Me.ProgressBar1.TabIndex = 4007
        '
        'daldelorReport
        '
        Me.AcceptButton = Me.OKBTN
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.CancelBTN
        Me.ClientSize = New System.Drawing.Size(754, 544)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.AllOfficeCB)
        Me.Controls.Add(Me.IdJumpButton)
        Me.Controls.Add(Me.CancelBTN)
        Me.Controls.Add(Me.DescriptionGB)
        Me.Controls.Add(Me.ReportTV)
        Me.Controls.Add(Me.OKBTN)
        Me.Controls.Add(Me.IdJumpTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.MainLabel)
        Me.Name = "daldelorReport"
        Me.Controls.SetChildIndex(Me.MainLabel, 0)
        Me.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.IdJumpTextBox, 0)
        Me.Controls.SetChildIndex(Me.OKBTN, 0)
        Me.Controls.SetChildIndex(Me.ReportTV, 0)
        Me.Controls.SetChildIndex(Me.DescriptionGB, 0)
        Me.Controls.SetChildIndex(Me.CancelBTN, 0)
        Me.Controls.SetChildIndex(Me.IdJumpButton, 0)
        Me.Controls.SetChildIndex(Me.AllOfficeCB, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar1, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.DescriptionGB.ResumeLayout(False)
        CType(Me.IdJumpTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
