Option Strict On
Option Explicit On 
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorSetFinanceYear
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents CancelBTN As System.Windows.Forms.Button
    Friend WithEvents SetBTN As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents YearCB As System.Windows.Forms.ComboBox
    Friend WithEvents AllYearChB As System.Windows.Forms.CheckBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents AdottevRB As System.Windows.Forms.RadioButton
    Friend WithEvents IdoponttolRB As System.Windows.Forms.RadioButton
    Friend WithEvents IdoszakRB As System.Windows.Forms.RadioButton
    Friend WithEvents OsszesRB As System.Windows.Forms.RadioButton
    Friend WithEvents AktualisRB As System.Windows.Forms.RadioButton
    Friend WithEvents AdotevCB As System.Windows.Forms.ComboBox
    Friend WithEvents IdoponttolC1DE As C1.Win.C1Input.C1DateEdit
    Friend WithEvents IdoszakToC1DE As C1.Win.C1Input.C1DateEdit
    Friend WithEvents IdoszakFromC1DE As C1.Win.C1Input.C1DateEdit
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorSetFinanceYear))
        Me.AllYearChB = New System.Windows.Forms.CheckBox
        Me.CancelBTN = New System.Windows.Forms.Button
        Me.SetBTN = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.YearCB = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.AdotevCB = New System.Windows.Forms.ComboBox
        Me.IdoponttolC1DE = New C1.Win.C1Input.C1DateEdit
        Me.IdoszakToC1DE = New C1.Win.C1Input.C1DateEdit
        Me.IdoszakFromC1DE = New C1.Win.C1Input.C1DateEdit
        Me.AdottevRB = New System.Windows.Forms.RadioButton
        Me.IdoponttolRB = New System.Windows.Forms.RadioButton
        Me.IdoszakRB = New System.Windows.Forms.RadioButton
        Me.OsszesRB = New System.Windows.Forms.RadioButton
        Me.AktualisRB = New System.Windows.Forms.RadioButton
        Me.Label58 = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.IdoponttolC1DE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdoszakToC1DE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdoszakFromC1DE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AllYearChB
        '
        Me.AllYearChB.BackColor = System.Drawing.SystemColors.Control
        Me.AllYearChB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AllYearChB.Location = New System.Drawing.Point(32, 96)
        Me.AllYearChB.Name = "AllYearChB"
        Me.AllYearChB.Size = New System.Drawing.Size(80, 16)
        Me.AllYearChB.TabIndex = 16
        Me.AllYearChB.Text = "Összes év"
        '
        'CancelBTN
        '
        Me.CancelBTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CancelBTN.Image = CType(resources.GetObject("CancelBTN.Image"), System.Drawing.Image)
        Me.CancelBTN.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.CancelBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelBTN.Location = New System.Drawing.Point(253, 160)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(88, 24)
        Me.CancelBTN.TabIndex = 14
        Me.CancelBTN.Text = "     Mégsem"
        '
        'SetBTN
        '
        Me.SetBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SetBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SetBTN.Image = CType(resources.GetObject("SetBTN.Image"), System.Drawing.Image)
        Me.SetBTN.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.SetBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SetBTN.Location = New System.Drawing.Point(157, 160)
        Me.SetBTN.Name = "SetBTN"
        Me.SetBTN.Size = New System.Drawing.Size(88, 24)
        Me.SetBTN.TabIndex = 13
        Me.SetBTN.Text = "     OK"
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Választható évek:"
        '
        'YearCB
        '
        Me.YearCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.YearCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.YearCB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.YearCB.ItemHeight = 13
        Me.YearCB.Location = New System.Drawing.Point(8, 56)
        Me.YearCB.Name = "YearCB"
        Me.YearCB.Size = New System.Drawing.Size(120, 21)
        Me.YearCB.TabIndex = 17
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.YearCB)
        Me.GroupBox1.Controls.Add(Me.AllYearChB)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 144)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Pénzügyi év"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.AdotevCB)
        Me.GroupBox2.Controls.Add(Me.IdoponttolC1DE)
        Me.GroupBox2.Controls.Add(Me.IdoszakToC1DE)
        Me.GroupBox2.Controls.Add(Me.IdoszakFromC1DE)
        Me.GroupBox2.Controls.Add(Me.AdottevRB)
        Me.GroupBox2.Controls.Add(Me.IdoponttolRB)
        Me.GroupBox2.Controls.Add(Me.IdoszakRB)
        Me.GroupBox2.Controls.Add(Me.OsszesRB)
        Me.GroupBox2.Controls.Add(Me.AktualisRB)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Location = New System.Drawing.Point(152, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(344, 144)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Foglalás és szervezés"
        '
        'AdotevCB
        '
        Me.AdotevCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.AdotevCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AdotevCB.Enabled = False
        Me.ErrorProvider1.SetError(Me.AdotevCB, "jjj")
        Me.AdotevCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider1.SetIconPadding(Me.AdotevCB, -122)
        Me.AdotevCB.ItemHeight = 13
        Me.AdotevCB.Location = New System.Drawing.Point(104, 112)
        Me.AdotevCB.Name = "AdotevCB"
        Me.AdotevCB.Size = New System.Drawing.Size(104, 21)
        Me.AdotevCB.TabIndex = 18
        '
        'IdoponttolC1DE
        '
        Me.IdoponttolC1DE.BackColor = System.Drawing.Color.LightYellow
        '
        '
        '
        Me.IdoponttolC1DE.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.IdoponttolC1DE.Enabled = False
        Me.ErrorProvider1.SetError(Me.IdoponttolC1DE, "jjj")
        Me.IdoponttolC1DE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.IdoponttolC1DE.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider1.SetIconPadding(Me.IdoponttolC1DE, -122)
        Me.IdoponttolC1DE.Location = New System.Drawing.Point(104, 88)
        Me.IdoponttolC1DE.Name = "IdoponttolC1DE"
        Me.IdoponttolC1DE.Size = New System.Drawing.Size(104, 20)
        Me.IdoponttolC1DE.TabIndex = 7
        Me.IdoponttolC1DE.Tag = Nothing
        Me.IdoponttolC1DE.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'IdoszakToC1DE
        '
        Me.IdoszakToC1DE.BackColor = System.Drawing.Color.LightYellow
        '
        '
        '
        Me.IdoszakToC1DE.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.IdoszakToC1DE.Enabled = False
        Me.IdoszakToC1DE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.IdoszakToC1DE.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.IdoszakToC1DE.Location = New System.Drawing.Point(232, 64)
        Me.IdoszakToC1DE.Name = "IdoszakToC1DE"
        Me.IdoszakToC1DE.Size = New System.Drawing.Size(104, 20)
        Me.IdoszakToC1DE.TabIndex = 6
        Me.IdoszakToC1DE.Tag = Nothing
        Me.IdoszakToC1DE.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'IdoszakFromC1DE
        '
        Me.IdoszakFromC1DE.BackColor = System.Drawing.Color.LightYellow
        '
        '
        '
        Me.IdoszakFromC1DE.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.IdoszakFromC1DE.Enabled = False
        Me.ErrorProvider1.SetError(Me.IdoszakFromC1DE, "jjj")
        Me.IdoszakFromC1DE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.IdoszakFromC1DE.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider1.SetIconPadding(Me.IdoszakFromC1DE, -122)
        Me.IdoszakFromC1DE.Location = New System.Drawing.Point(104, 64)
        Me.IdoszakFromC1DE.Name = "IdoszakFromC1DE"
        Me.IdoszakFromC1DE.Size = New System.Drawing.Size(104, 20)
        Me.IdoszakFromC1DE.TabIndex = 5
        Me.IdoszakFromC1DE.Tag = Nothing
        Me.IdoszakFromC1DE.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'AdottevRB
        '
        Me.AdottevRB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AdottevRB.Location = New System.Drawing.Point(16, 115)
        Me.AdottevRB.Name = "AdottevRB"
        Me.AdottevRB.Size = New System.Drawing.Size(104, 16)
        Me.AdottevRB.TabIndex = 4
        Me.AdottevRB.Text = "Adott év:"
        '
        'IdoponttolRB
        '
        Me.IdoponttolRB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.IdoponttolRB.Location = New System.Drawing.Point(16, 91)
        Me.IdoponttolRB.Name = "IdoponttolRB"
        Me.IdoponttolRB.Size = New System.Drawing.Size(104, 16)
        Me.IdoponttolRB.TabIndex = 3
        Me.IdoponttolRB.Text = "Időponttól:"
        '
        'IdoszakRB
        '
        Me.IdoszakRB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.IdoszakRB.Location = New System.Drawing.Point(16, 67)
        Me.IdoszakRB.Name = "IdoszakRB"
        Me.IdoszakRB.Size = New System.Drawing.Size(104, 16)
        Me.IdoszakRB.TabIndex = 2
        Me.IdoszakRB.Text = "Időszak:"
        '
        'OsszesRB
        '
        Me.OsszesRB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OsszesRB.Location = New System.Drawing.Point(16, 43)
        Me.OsszesRB.Name = "OsszesRB"
        Me.OsszesRB.Size = New System.Drawing.Size(104, 16)
        Me.OsszesRB.TabIndex = 1
        Me.OsszesRB.Text = "Összes"
        '
        'AktualisRB
        '
        Me.AktualisRB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AktualisRB.Location = New System.Drawing.Point(16, 19)
        Me.AktualisRB.Name = "AktualisRB"
        Me.AktualisRB.Size = New System.Drawing.Size(104, 16)
        Me.AktualisRB.TabIndex = 0
        Me.AktualisRB.Text = "Induló"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(208, 67)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 16)
        Me.Label58.TabIndex = 187
        Me.Label58.Text = "-"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.Icon = CType(resources.GetObject("ErrorProvider1.Icon"), System.Drawing.Icon)
        '
        'daldelorSetFinanceYear
        '
        Me.AcceptButton = Me.SetBTN
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.CancelBTN
        Me.ClientSize = New System.Drawing.Size(506, 192)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SetBTN)
        Me.Controls.Add(Me.CancelBTN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "daldelorSetFinanceYear"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Időszakváltás"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.IdoponttolC1DE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdoszakToC1DE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdoszakFromC1DE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
