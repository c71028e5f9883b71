<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents OKBTN As System.Windows.Forms.Button
    Friend WithEvents VersionLB As System.Windows.Forms.Label
    Friend WithEvents LicensePAN As System.Windows.Forms.Panel
    Friend WithEvents LicenseLB As System.Windows.Forms.Label
    Friend WithEvents ModulesLV As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SystemInfoBTN As System.Windows.Forms.Button
    Friend WithEvents SupportInfoBTN As System.Windows.Forms.Button
    Friend WithEvents ComponentInfoBTN As System.Windows.Forms.Button
    Friend WithEvents ContributorsBTN As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AssemblysLV As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents DefaultPanel As System.Windows.Forms.Panel
    Friend WithEvents AssemblysPanel As System.Windows.Forms.Panel
    Friend WithEvents ContributorsPanel As System.Windows.Forms.Panel
    Friend WithEvents ScrollText As CaltaVik.ScrollText
    Friend WithEvents FrameworkVersionL As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FrameworkVersionLB As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorAbout))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.VersionLB = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.OKBTN = New System.Windows.Forms.Button
        Me.SystemInfoBTN = New System.Windows.Forms.Button
        Me.SupportInfoBTN = New System.Windows.Forms.Button
        Me.ComponentInfoBTN = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ContributorsBTN = New System.Windows.Forms.Button
        Me.LicensePAN = New System.Windows.Forms.Panel
        Me.LicenseLB = New System.Windows.Forms.Label
        Me.ModulesLV = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.DefaultPanel = New System.Windows.Forms.Panel
        Me.AssemblysPanel = New System.Windows.Forms.Panel
        Me.AssemblysLV = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.Label8 = New System.Windows.Forms.Label
        Me.ContributorsPanel = New System.Windows.Forms.Panel
        Me.ScrollText = New CaltaVik.ScrollText
        Me.Label3 = New System.Windows.Forms.Label
        Me.FrameworkVersionL = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.FrameworkVersionLB = New System.Windows.Forms.Label
        Me.LicensePAN.SuspendLayout()
        Me.DefaultPanel.SuspendLayout()
        Me.AssemblysPanel.SuspendLayout()
        Me.ContributorsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(136, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Nagy Utazás 3"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(136, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(296, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Integrált idegenforgalmi ügyviteli szoftver"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(136, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "© 2001-{1} CaltaVik Kft."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VersionLB
        '
        Me.VersionLB.BackColor = System.Drawing.Color.Transparent
        Me.VersionLB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VersionLB.ForeColor = System.Drawing.Color.Black
        Me.VersionLB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VersionLB.Location = New System.Drawing.Point(248, 96)
        Me.VersionLB.Name = "VersionLB"
        Me.VersionLB.Size = New System.Drawing.Size(224, 16)
        Me.VersionLB.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "A termék  jogos felhasználója:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OKBTN
        '
        Me.OKBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OKBTN.Location = New System.Drawing.Point(368, 216)
        Me.OKBTN.Name = "OKBTN"
        Me.OKBTN.Size = New System.Drawing.Size(104, 23)
        Me.OKBTN.TabIndex = 11
        Me.OKBTN.Text = "OK"
        '
        'SystemInfoBTN
        '
        Me.SystemInfoBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SystemInfoBTN.Location = New System.Drawing.Point(368, 248)
        Me.SystemInfoBTN.Name = "SystemInfoBTN"
        Me.SystemInfoBTN.Size = New System.Drawing.Size(104, 23)
        Me.SystemInfoBTN.TabIndex = 12
        Me.SystemInfoBTN.Text = "Rendszerinfó"
        '
        'SupportInfoBTN
        '
        Me.SupportInfoBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SupportInfoBTN.Location = New System.Drawing.Point(368, 280)
        Me.SupportInfoBTN.Name = "SupportInfoBTN"
        Me.SupportInfoBTN.Size = New System.Drawing.Size(104, 23)
        Me.SupportInfoBTN.TabIndex = 13
        Me.SupportInfoBTN.Text = "Terméktámogatás"
        '
        'ComponentInfoBTN
        '
        Me.ComponentInfoBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComponentInfoBTN.Location = New System.Drawing.Point(368, 440)
        Me.ComponentInfoBTN.Name = "ComponentInfoBTN"
        Me.ComponentInfoBTN.Size = New System.Drawing.Size(104, 23)
        Me.ComponentInfoBTN.TabIndex = 14
        Me.ComponentInfoBTN.Text = "Komponensinfó >"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 200)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 8)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(336, 72)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Figyelem! A programot szerzői jogi törvények védik. A program, illetve a program bármely részének engedély nélküli másolása vagy terjesztése polgári peres vagy büntetőjogi eljárást vonhat maga után, és a törvény által kiszabható legszigorúbb büntetéssel sújtható."
        '
        'ContributorsBTN
        '
        Me.ContributorsBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ContributorsBTN.Location = New System.Drawing.Point(8, 440)
        Me.ContributorsBTN.Name = "ContributorsBTN"
        Me.ContributorsBTN.Size = New System.Drawing.Size(104, 23)
        Me.ContributorsBTN.TabIndex = 17
        Me.ContributorsBTN.Text = "Közreműködők >"
        '
        'LicensePAN
        '
        Me.LicensePAN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LicensePAN.Controls.Add(Me.LicenseLB)
        Me.LicensePAN.Location = New System.Drawing.Point(8, 24)
        Me.LicensePAN.Name = "LicensePAN"
        Me.LicensePAN.Size = New System.Drawing.Size(464, 56)
        Me.LicensePAN.TabIndex = 8
        '
        'LicenseLB
        '
        Me.LicenseLB.BackColor = System.Drawing.Color.Transparent
        Me.LicenseLB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LicenseLB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LicenseLB.ForeColor = System.Drawing.Color.Black
        Me.LicenseLB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LicenseLB.Location = New System.Drawing.Point(0, 0)
        Me.LicenseLB.Name = "LicenseLB"
        Me.LicenseLB.Size = New System.Drawing.Size(462, 54)
        Me.LicenseLB.TabIndex = 18
        '
        'ModulesLV
        '
        Me.ModulesLV.BackColor = System.Drawing.Color.FromArgb(255, 255, 225)
        Me.ModulesLV.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ModulesLV.FullRowSelect = True
        Me.ModulesLV.GridLines = True
        Me.ModulesLV.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ModulesLV.Location = New System.Drawing.Point(8, 96)
        Me.ModulesLV.MultiSelect = False
        Me.ModulesLV.Name = "ModulesLV"
        Me.ModulesLV.Size = New System.Drawing.Size(464, 104)
        Me.ModulesLV.TabIndex = 18
        Me.ModulesLV.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Modulok"
        Me.ColumnHeader1.Width = 442
        '
        'DefaultPanel
        '
        Me.DefaultPanel.Controls.Add(Me.Label5)
        Me.DefaultPanel.Controls.Add(Me.OKBTN)
        Me.DefaultPanel.Controls.Add(Me.SystemInfoBTN)
        Me.DefaultPanel.Controls.Add(Me.GroupBox1)
        Me.DefaultPanel.Controls.Add(Me.Label7)
        Me.DefaultPanel.Controls.Add(Me.LicensePAN)
        Me.DefaultPanel.Controls.Add(Me.ModulesLV)
        Me.DefaultPanel.Controls.Add(Me.SupportInfoBTN)
        Me.DefaultPanel.Location = New System.Drawing.Point(0, 128)
        Me.DefaultPanel.Name = "DefaultPanel"
        Me.DefaultPanel.Size = New System.Drawing.Size(480, 304)
        Me.DefaultPanel.TabIndex = 19
        '
        'AssemblysPanel
        '
        Me.AssemblysPanel.Controls.Add(Me.AssemblysLV)
        Me.AssemblysPanel.Controls.Add(Me.Label8)
        Me.AssemblysPanel.Location = New System.Drawing.Point(0, 128)
        Me.AssemblysPanel.Name = "AssemblysPanel"
        Me.AssemblysPanel.Size = New System.Drawing.Size(480, 304)
        Me.AssemblysPanel.TabIndex = 20
        Me.AssemblysPanel.Visible = False
        '
        'AssemblysLV
        '
        Me.AssemblysLV.BackColor = System.Drawing.Color.FromArgb(255, 255, 225)
        Me.AssemblysLV.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3})
        Me.AssemblysLV.FullRowSelect = True
        Me.AssemblysLV.GridLines = True
        Me.AssemblysLV.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.AssemblysLV.Location = New System.Drawing.Point(8, 8)
        Me.AssemblysLV.MultiSelect = False
        Me.AssemblysLV.Name = "AssemblysLV"
        Me.AssemblysLV.Size = New System.Drawing.Size(464, 288)
        Me.AssemblysLV.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.AssemblysLV.TabIndex = 18
        Me.AssemblysLV.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Fájl neve"
        Me.ColumnHeader2.Width = 300
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Verzió"
        Me.ColumnHeader3.Width = 138
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(480, 304)
        Me.Label8.TabIndex = 18
        '
        'ContributorsPanel
        '
        Me.ContributorsPanel.Controls.Add(Me.ScrollText)
        Me.ContributorsPanel.Controls.Add(Me.Label3)
        Me.ContributorsPanel.Location = New System.Drawing.Point(0, 136)
        Me.ContributorsPanel.Name = "ContributorsPanel"
        Me.ContributorsPanel.Size = New System.Drawing.Size(480, 296)
        Me.ContributorsPanel.TabIndex = 21
        Me.ContributorsPanel.Visible = False
        '
        'ScrollText
        '
        Me.ScrollText.AutosizeLabels = False
        Me.ScrollText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ScrollText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScrollText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ScrollText.Location = New System.Drawing.Point(0, 0)
        Me.ScrollText.Name = "ScrollText"
        Me.ScrollText.OffSet = 5
        Me.ScrollText.SetDelay = "20"
        Me.ScrollText.SetText = "Közreműködtek:" & vbCr & vbCr & "Minta Ádám" & vbCr & "Minta Bálint" & vbCr & "Minta Csaba" & vbCr & "Minta Dóra" & vbCr & "Minta Edit" & vbCr & "Minta Ferenc" & vbCr & "Minta Gábor" & vbCr & "Minta Hanna" & vbCr & "Minta Ilona"
        Me.ScrollText.Size = New System.Drawing.Size(480, 296)
        Me.ScrollText.TabIndex = 19
        Me.ScrollText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(480, 296)
        Me.Label3.TabIndex = 18
        '
        'FrameworkVersionL
        '
        Me.FrameworkVersionL.BackColor = System.Drawing.Color.Transparent
        Me.FrameworkVersionL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FrameworkVersionL.ForeColor = System.Drawing.Color.Black
        Me.FrameworkVersionL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FrameworkVersionL.Location = New System.Drawing.Point(136, 112)
        Me.FrameworkVersionL.Name = "FrameworkVersionL"
        Me.FrameworkVersionL.Size = New System.Drawing.Size(104, 16)
        Me.FrameworkVersionL.TabIndex = 22
        Me.FrameworkVersionL.Text = "Futtatókörnyezet:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(136, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 16)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Verzió:"
        '
        'FrameworkVersionLB
        '
        Me.FrameworkVersionLB.BackColor = System.Drawing.Color.Transparent
        Me.FrameworkVersionLB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FrameworkVersionLB.ForeColor = System.Drawing.Color.Black
        Me.FrameworkVersionLB.Location = New System.Drawing.Point(248, 112)
        Me.FrameworkVersionLB.Name = "FrameworkVersionLB"
        Me.FrameworkVersionLB.Size = New System.Drawing.Size(224, 16)
        Me.FrameworkVersionLB.TabIndex = 24
        '
        'daldelorAbout
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(482, 469)
        Me.Controls.Add(Me.FrameworkVersionLB)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.FrameworkVersionL)
        Me.Controls.Add(Me.ContributorsPanel)
        Me.Controls.Add(Me.DefaultPanel)
        Me.Controls.Add(Me.AssemblysPanel)
        Me.Controls.Add(Me.ContributorsBTN)
        Me.Controls.Add(Me.VersionLB)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComponentInfoBTN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "daldelorAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "A Nagy Utazás 3 névjegye"
        Me.LicensePAN.ResumeLayout(False)
        Me.DefaultPanel.ResumeLayout(False)
        Me.AssemblysPanel.ResumeLayout(False)
        Me.ContributorsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
