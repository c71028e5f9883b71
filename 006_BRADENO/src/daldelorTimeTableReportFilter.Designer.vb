Partial Class daldelorTimeTableReportFilter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FilterDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OKBTN As System.Windows.Forms.Button
    Friend WithEvents CancelBTN As System.Windows.Forms.Button
    Friend WithEvents UserTechIdCombo As System.Windows.Forms.ComboBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FilterDate = New C1.Win.C1Input.C1DateEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UserTechIdCombo = New System.Windows.Forms.ComboBox()
        Me.OKBTN = New System.Windows.Forms.Button()
        Me.CancelBTN = New System.Windows.Forms.Button()
        CType(Me.FilterDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Dátum:"
        '
        'FilterDate
        '
        Me.FilterDate.AllowDbNull = False
        Me.FilterDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        '
        '
        Me.FilterDate.Calendar.FirstDayOfWeek = System.Windows.Forms.Day.Monday
        Me.FilterDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FilterDate.Calendar.ShowClearButton = False
        Me.FilterDate.Calendar.ShowWeekNumbers = True
        Me.FilterDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.FilterDate.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDateLong
        Me.FilterDate.Location = New System.Drawing.Point(80, 8)
        Me.FilterDate.Name = "FilterDate"
        Me.FilterDate.Size = New System.Drawing.Size(144, 20)
        Me.FilterDate.TabIndex = 142
        Me.FilterDate.Tag = "INPUT"
        Me.FilterDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "Ügyintéző:"
        '
        'UserTechIdCombo
        '
        Me.UserTechIdCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.UserTechIdCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserTechIdCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.UserTechIdCombo.Location = New System.Drawing.Point(80, 40)
        Me.UserTechIdCombo.Name = "UserTechIdCombo"
        Me.UserTechIdCombo.Size = New System.Drawing.Size(256, 21)
        Me.UserTechIdCombo.TabIndex = 144
        '
        'OKBTN
        '
        Me.OKBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OKBTN.Location = New System.Drawing.Point(96, 88)
        Me.OKBTN.Name = "OKBTN"
        Me.OKBTN.TabIndex = 145
        Me.OKBTN.Text = "OK"
        '
        'CancelBTN
        '
        Me.CancelBTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBTN.Location = New System.Drawing.Point(176, 88)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.TabIndex = 146
        Me.CancelBTN.Text = "Mégse"
        '
        'daldelorTimeTableReportFilter
        '
        Me.AcceptButton = Me.OKBTN
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.CancelBTN
        Me.ClientSize = New System.Drawing.Size(354, 127)
        Me.Controls.Add(Me.CancelBTN)
        Me.Controls.Add(Me.OKBTN)
        Me.Controls.Add(Me.UserTechIdCombo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FilterDate)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "daldelorTimeTableReportFilter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Feltételek"
        CType(Me.FilterDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
