<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorPostCosting
	Inherits CaltaVik.DataForm

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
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

	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents DateFrom As C1.Win.C1Input.C1DateEdit
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents DateTo As C1.Win.C1Input.C1DateEdit
	Friend WithEvents OKBTN As System.Windows.Forms.Button
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents progtype_UniId As System.Windows.Forms.ComboBox
	Friend WithEvents prog_UniId As System.Windows.Forms.ComboBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents cbFilterType As System.Windows.Forms.ComboBox
	Friend WithEvents cbPositionNumber As System.Windows.Forms.TextBox
	Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sb As System.Windows.Forms.StatusBar
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents PackageAndNonPackage As System.Windows.Forms.RadioButton
	Friend WithEvents NonPackage As System.Windows.Forms.RadioButton
	Friend WithEvents Package As System.Windows.Forms.RadioButton
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents NonEU As System.Windows.Forms.RadioButton
	Friend WithEvents EU As System.Windows.Forms.RadioButton
	Friend WithEvents EUAndNonEU As System.Windows.Forms.RadioButton
	Friend WithEvents cbPremium As System.Windows.Forms.CheckBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorPostCosting))
		Me.Label1 = New System.Windows.Forms.Label
		Me.DateFrom = New C1.Win.C1Input.C1DateEdit
		Me.Label2 = New System.Windows.Forms.Label
		Me.DateTo = New C1.Win.C1Input.C1DateEdit
		Me.OKBTN = New System.Windows.Forms.Button
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.progtype_UniId = New System.Windows.Forms.ComboBox
		Me.prog_UniId = New System.Windows.Forms.ComboBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.cbPositionNumber = New System.Windows.Forms.TextBox
		Me.cbFilterType = New System.Windows.Forms.ComboBox
		Me.sb = New System.Windows.Forms.StatusBar
		Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.PackageAndNonPackage = New System.Windows.Forms.RadioButton
		Me.NonPackage = New System.Windows.Forms.RadioButton
		Me.Package = New System.Windows.Forms.RadioButton
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.EUAndNonEU = New System.Windows.Forms.RadioButton
		Me.NonEU = New System.Windows.Forms.RadioButton
		Me.EU = New System.Windows.Forms.RadioButton
		Me.cbPremium = New System.Windows.Forms.CheckBox
		CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.SuspendLayout()
		'
		'ImageList
		'
		Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(48, 16)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "Időszak:"
		'
		'DateFrom
		'
		Me.DateFrom.AllowDbNull = False
		Me.DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.DateFrom.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.DateFrom.Calendar.ShowClearButton = False
		Me.DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.DateFrom.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
		Me.DateFrom.Location = New System.Drawing.Point(56, 8)
		Me.DateFrom.Name = "DateFrom"
		Me.DateFrom.Size = New System.Drawing.Size(112, 20)
		Me.DateFrom.TabIndex = 1
		Me.DateFrom.Tag = "INPUT"
		Me.DateFrom.Value = New Date(2005, 8, 25, 0, 0, 0, 0)
		Me.DateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Label2.Location = New System.Drawing.Point(171, 8)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(8, 16)
		Me.Label2.TabIndex = 141
		Me.Label2.Text = "-"
		'
		'DateTo
		'
		Me.DateTo.AllowDbNull = False
		Me.DateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.DateTo.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.DateTo.Calendar.ShowClearButton = False
		Me.DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.DateTo.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
		Me.DateTo.Location = New System.Drawing.Point(184, 8)
		Me.DateTo.Name = "DateTo"
		Me.DateTo.Size = New System.Drawing.Size(112, 20)
		Me.DateTo.TabIndex = 2
		Me.DateTo.Tag = "INPUT"
		Me.DateTo.Value = New Date(2005, 8, 25, 0, 0, 0, 0)
		Me.DateTo.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
		'
		'OKBTN
		'
		Me.ErrorProvider.SetError(Me.OKBTN, "e")
		Me.OKBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.OKBTN.Location = New System.Drawing.Point(120, 240)
		Me.OKBTN.Name = "OKBTN"
		Me.OKBTN.TabIndex = 16
		Me.OKBTN.Text = "OK"
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(8, 160)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(88, 16)
		Me.Label3.TabIndex = 145
		Me.Label3.Text = "Program típus:"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(8, 184)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(88, 16)
		Me.Label4.TabIndex = 146
		Me.Label4.Text = "Program:"
		'
		'progtype_UniId
		'
		Me.progtype_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.progtype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.progtype_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.progtype_UniId.Location = New System.Drawing.Point(88, 160)
		Me.progtype_UniId.Name = "progtype_UniId"
		Me.progtype_UniId.Size = New System.Drawing.Size(208, 21)
		Me.progtype_UniId.TabIndex = 12
		'
		'prog_UniId
		'
		Me.prog_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.prog_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.prog_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.prog_UniId.Location = New System.Drawing.Point(88, 184)
		Me.prog_UniId.Name = "prog_UniId"
		Me.prog_UniId.Size = New System.Drawing.Size(208, 21)
		Me.prog_UniId.TabIndex = 13
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(8, 208)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(80, 16)
		Me.Label5.TabIndex = 151
		Me.Label5.Text = "Pozíciószám:"
		'
		'cbPositionNumber
		'
		Me.cbPositionNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.cbPositionNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.cbPositionNumber.Location = New System.Drawing.Point(128, 208)
		Me.cbPositionNumber.Name = "cbPositionNumber"
		Me.cbPositionNumber.Size = New System.Drawing.Size(168, 20)
		Me.cbPositionNumber.TabIndex = 15
		Me.cbPositionNumber.Text = ""
		'
		'cbFilterType
		'
		Me.cbFilterType.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
		Me.cbFilterType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbFilterType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.cbFilterType.Location = New System.Drawing.Point(88, 208)
		Me.cbFilterType.Name = "cbFilterType"
		Me.cbFilterType.Size = New System.Drawing.Size(40, 21)
		Me.cbFilterType.TabIndex = 14
		'
		'sb
		'
		Me.sb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.sb.Location = New System.Drawing.Point(0, 265)
		Me.sb.Name = "sb"
		Me.sb.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
		Me.sb.ShowPanels = True
		Me.sb.Size = New System.Drawing.Size(306, 22)
		Me.sb.TabIndex = 154
		'
		'StatusBarPanel1
		'
		Me.StatusBarPanel1.Width = 250
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.PackageAndNonPackage)
		Me.GroupBox1.Controls.Add(Me.NonPackage)
		Me.GroupBox1.Controls.Add(Me.Package)
		Me.GroupBox1.Location = New System.Drawing.Point(8, 32)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(144, 88)
		Me.GroupBox1.TabIndex = 3
		Me.GroupBox1.TabStop = False
		'
		'PackageAndNonPackage
		'
		Me.PackageAndNonPackage.Checked = True
		Me.PackageAndNonPackage.Location = New System.Drawing.Point(8, 64)
		Me.PackageAndNonPackage.Name = "PackageAndNonPackage"
		Me.PackageAndNonPackage.Size = New System.Drawing.Size(88, 16)
		Me.PackageAndNonPackage.TabIndex = 6
		Me.PackageAndNonPackage.TabStop = True
		Me.PackageAndNonPackage.Text = "Mindkettő"
		'
		'NonPackage
		'
		Me.NonPackage.Enabled = False
		Me.NonPackage.Location = New System.Drawing.Point(8, 40)
		Me.NonPackage.Name = "NonPackage"
		Me.NonPackage.Size = New System.Drawing.Size(104, 16)
		Me.NonPackage.TabIndex = 5
		Me.NonPackage.Text = "Nem csomag"
		'
		'Package
		'
		Me.Package.Location = New System.Drawing.Point(8, 16)
		Me.Package.Name = "Package"
		Me.Package.Size = New System.Drawing.Size(64, 16)
		Me.Package.TabIndex = 4
		Me.Package.Text = "Csomag"
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.EUAndNonEU)
		Me.GroupBox2.Controls.Add(Me.NonEU)
		Me.GroupBox2.Controls.Add(Me.EU)
		Me.GroupBox2.Location = New System.Drawing.Point(160, 32)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(136, 88)
		Me.GroupBox2.TabIndex = 7
		Me.GroupBox2.TabStop = False
		'
		'EUAndNonEU
		'
		Me.EUAndNonEU.Checked = True
		Me.EUAndNonEU.Location = New System.Drawing.Point(8, 64)
		Me.EUAndNonEU.Name = "EUAndNonEU"
		Me.EUAndNonEU.Size = New System.Drawing.Size(88, 16)
		Me.EUAndNonEU.TabIndex = 10
		Me.EUAndNonEU.TabStop = True
		Me.EUAndNonEU.Text = "Mindkettő"
		'
		'NonEU
		'
		Me.NonEU.Enabled = False
		Me.NonEU.Location = New System.Drawing.Point(8, 40)
		Me.NonEU.Name = "NonEU"
		Me.NonEU.Size = New System.Drawing.Size(104, 16)
		Me.NonEU.TabIndex = 9
		Me.NonEU.Text = "EU-n kívüli"
		'
		'EU
		'
		Me.EU.Location = New System.Drawing.Point(8, 16)
		Me.EU.Name = "EU"
		Me.EU.Size = New System.Drawing.Size(64, 16)
		Me.EU.TabIndex = 8
		Me.EU.Text = "EU"
		'
		'cbPremium
		'
		Me.cbPremium.Location = New System.Drawing.Point(8, 128)
		Me.cbPremium.Name = "cbPremium"
		Me.cbPremium.Size = New System.Drawing.Size(288, 24)
		Me.cbPremium.TabIndex = 11
		Me.cbPremium.Text = "Beérkező és kimenő jutalékszámlákat is tartalmazza"
		'
		'daldelorPostCosting
		'
		Me.AcceptButton = Me.OKBTN
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(306, 287)
		Me.Controls.Add(Me.cbPremium)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.sb)
		Me.Controls.Add(Me.cbFilterType)
		Me.Controls.Add(Me.cbPositionNumber)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.prog_UniId)
		Me.Controls.Add(Me.progtype_UniId)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.OKBTN)
		Me.Controls.Add(Me.DateTo)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.DateFrom)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MinimizeBox = False
		Me.Name = "daldelorPostCosting"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Utókalkuláció"
		Me.Controls.SetChildIndex(Me.Label1, 0)
		Me.Controls.SetChildIndex(Me.DateFrom, 0)
		Me.Controls.SetChildIndex(Me.Label2, 0)
		Me.Controls.SetChildIndex(Me.DateTo, 0)
		Me.Controls.SetChildIndex(Me.OKBTN, 0)
		Me.Controls.SetChildIndex(Me.Label3, 0)
		Me.Controls.SetChildIndex(Me.Label4, 0)
		Me.Controls.SetChildIndex(Me.progtype_UniId, 0)
		Me.Controls.SetChildIndex(Me.prog_UniId, 0)
		Me.Controls.SetChildIndex(Me.Label5, 0)
		Me.Controls.SetChildIndex(Me.cbPositionNumber, 0)
		Me.Controls.SetChildIndex(Me.cbFilterType, 0)
		Me.Controls.SetChildIndex(Me.sb, 0)
		Me.Controls.SetChildIndex(Me.GroupBox1, 0)
		Me.Controls.SetChildIndex(Me.GroupBox2, 0)
		Me.Controls.SetChildIndex(Me.cbPremium, 0)
		CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DateTo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
