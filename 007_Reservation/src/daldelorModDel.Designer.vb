Partial Class daldelorModDel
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents CancelBTN As System.Windows.Forms.Button
    Friend WithEvents DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents DateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Guarantee As System.Windows.Forms.CheckBox
    Friend WithEvents Edit_Guarantee As System.Windows.Forms.CheckBox
    Friend WithEvents Edit_Active As System.Windows.Forms.CheckBox
    Friend WithEvents Active As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OkBTN As System.Windows.Forms.Button
    Friend WithEvents Action As System.Windows.Forms.ComboBox
    Friend WithEvents Request As System.Windows.Forms.CheckBox
    Friend WithEvents Edit_Request As System.Windows.Forms.CheckBox
    Friend WithEvents Edit_Cont As System.Windows.Forms.CheckBox
    Friend WithEvents Cont As System.Windows.Forms.CheckBox
    Friend WithEvents Edit_B2B As System.Windows.Forms.CheckBox
    Friend WithEvents Edit_B2C As System.Windows.Forms.CheckBox
    Friend WithEvents Amount As C1.Win.C1Input.C1NumericEdit
    Public WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents B2B As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents B2C As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents DateGuarantee As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Edit_DateGuarantee As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorModDel))
        Me.DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.DateTo = New C1.Win.C1Input.C1DateEdit
        Me.Label58 = New System.Windows.Forms.Label
        Me.CancelBTN = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.OkBTN = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Amount = New C1.Win.C1Input.C1NumericEdit
        Me.Action = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Edit_B2B = New System.Windows.Forms.CheckBox
        Me.Edit_B2C = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Edit_Active = New System.Windows.Forms.CheckBox
        Me.Active = New System.Windows.Forms.CheckBox
        Me.Request = New System.Windows.Forms.CheckBox
        Me.Edit_Request = New System.Windows.Forms.CheckBox
        Me.Edit_Cont = New System.Windows.Forms.CheckBox
        Me.Guarantee = New System.Windows.Forms.CheckBox
        Me.Edit_Guarantee = New System.Windows.Forms.CheckBox
        Me.Cont = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider
        Me.DateGuarantee = New C1.Win.C1Input.C1DateEdit
        Me.Edit_DateGuarantee = New System.Windows.Forms.CheckBox
        Me.B2B = New C1.Win.C1Input.C1NumericEdit
        Me.B2C = New C1.Win.C1Input.C1NumericEdit
        CType(Me.DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Amount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DateGuarantee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B2C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateFrom
        '
        Me.DateFrom.AllowDbNull = False
        Me.DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DateFrom.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        '
        '
        '
        Me.DateFrom.Calendar.ShowClearButton = False
        Me.DateFrom.CustomFormat = "yyyy.MM.dd."
        Me.DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DateFrom.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.DateFrom.Location = New System.Drawing.Point(16, 24)
        Me.DateFrom.Name = "DateFrom"
        Me.DateFrom.Size = New System.Drawing.Size(96, 20)
        Me.DateFrom.TabIndex = 0
        Me.DateFrom.Tag = "INPUT"
        Me.DateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'DateTo
        '
        Me.DateTo.AllowDbNull = False
        Me.DateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DateTo.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        '
        '
        '
        Me.DateTo.Calendar.ShowClearButton = False
        Me.DateTo.CustomFormat = "yyyy.MM.dd."
        Me.DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DateTo.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.DateTo.Location = New System.Drawing.Point(128, 24)
        Me.DateTo.Name = "DateTo"
        Me.DateTo.Size = New System.Drawing.Size(96, 20)
        Me.DateTo.TabIndex = 1
        Me.DateTo.Tag = "INPUT"
        Me.DateTo.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(112, 24)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 16)
        Me.Label58.TabIndex = 201
        Me.Label58.Text = "-"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelBTN
        '
        Me.CancelBTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelBTN.ImageIndex = 1
        Me.CancelBTN.ImageList = Me.ImageList1
        Me.CancelBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelBTN.Location = New System.Drawing.Point(136, 328)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(96, 24)
        Me.CancelBTN.TabIndex = 3
        Me.CancelBTN.Tag = ""
        Me.CancelBTN.Text = " Mégse"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'OkBTN
        '
        Me.OkBTN.Enabled = False
        Me.OkBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OkBTN.ImageIndex = 0
        Me.OkBTN.ImageList = Me.ImageList1
        Me.OkBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OkBTN.Location = New System.Drawing.Point(24, 328)
        Me.OkBTN.Name = "OkBTN"
        Me.OkBTN.Size = New System.Drawing.Size(96, 24)
        Me.OkBTN.TabIndex = 2
        Me.OkBTN.Tag = ""
        Me.OkBTN.Text = " OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.B2C)
        Me.GroupBox1.Controls.Add(Me.B2B)
        Me.GroupBox1.Controls.Add(Me.Edit_DateGuarantee)
        Me.GroupBox1.Controls.Add(Me.Amount)
        Me.GroupBox1.Controls.Add(Me.Action)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.Edit_B2B)
        Me.GroupBox1.Controls.Add(Me.Edit_B2C)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Edit_Active)
        Me.GroupBox1.Controls.Add(Me.Active)
        Me.GroupBox1.Controls.Add(Me.Request)
        Me.GroupBox1.Controls.Add(Me.Edit_Request)
        Me.GroupBox1.Controls.Add(Me.Edit_Cont)
        Me.GroupBox1.Controls.Add(Me.Guarantee)
        Me.GroupBox1.Controls.Add(Me.Edit_Guarantee)
        Me.GroupBox1.Controls.Add(Me.Cont)
        Me.GroupBox1.Controls.Add(Me.DateGuarantee)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 248)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Beállítások"
        '
        'Amount
        '
        Me.Amount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Amount.DataType = GetType(Integer)
        Me.Amount.Enabled = False
        Me.Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider1.SetIconAlignment(Me.Amount, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ErrorProvider1.SetIconPadding(Me.Amount, 27)
        Me.Amount.Location = New System.Drawing.Point(48, 78)
        Me.Amount.MaxLength = 255
        Me.Amount.Name = "Amount"
        Me.Amount.NumericInputKeys = CType(200, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Amount.PostValidation.ErrorMessage = "A maximális érték 255."
        Me.Amount.PostValidation.Inherit = C1.Win.C1Input.PostValidationInheritFlags.NumericEdit
        Me.Amount.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(0, Long), CType(255, Long), True, True)})
        Me.Amount.Size = New System.Drawing.Size(72, 20)
        Me.Amount.TabIndex = 4
        Me.Amount.Tag = "INPUT"
        Me.Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Amount.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.Spinner
        '
        'Action
        '
        Me.Action.BackColor = System.Drawing.SystemColors.Info
        Me.Action.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Action.DropDownWidth = 144
        Me.Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Action.ItemHeight = 13
        Me.Action.Items.AddRange(New Object() {"--- Üres ---", "Többszörözés", "Módosítás", "Törlés"})
        Me.Action.Location = New System.Drawing.Point(88, 20)
        Me.Action.Name = "Action"
        Me.Action.Size = New System.Drawing.Size(136, 21)
        Me.Action.TabIndex = 0
        Me.Action.Tag = "CONTROL"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 251
        Me.Label4.Text = "Művelet:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(24, 42)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 8)
        Me.GroupBox3.TabIndex = 250
        Me.GroupBox3.TabStop = False
        '
        'Edit_B2B
        '
        Me.Edit_B2B.Location = New System.Drawing.Point(24, 104)
        Me.Edit_B2B.Name = "Edit_B2B"
        Me.Edit_B2B.Size = New System.Drawing.Size(16, 16)
        Me.Edit_B2B.TabIndex = 5
        Me.Edit_B2B.Text = "CheckBox1"
        '
        'Edit_B2C
        '
        Me.Edit_B2C.Location = New System.Drawing.Point(24, 128)
        Me.Edit_B2C.Name = "Edit_B2C"
        Me.Edit_B2C.Size = New System.Drawing.Size(16, 16)
        Me.Edit_B2C.TabIndex = 7
        Me.Edit_B2C.Text = "CheckBox1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(120, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 246
        Me.Label3.Text = "B2C"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(120, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 245
        Me.Label2.Text = "B2B"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(120, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 244
        Me.Label1.Text = "Kontingens"
        '
        'Edit_Active
        '
        Me.Edit_Active.Location = New System.Drawing.Point(24, 224)
        Me.Edit_Active.Name = "Edit_Active"
        Me.Edit_Active.Size = New System.Drawing.Size(16, 16)
        Me.Edit_Active.TabIndex = 13
        Me.Edit_Active.Text = "CheckBox2"
        '
        'Active
        '
        Me.Active.Enabled = False
        Me.Active.Location = New System.Drawing.Point(48, 224)
        Me.Active.Name = "Active"
        Me.Active.Size = New System.Drawing.Size(152, 16)
        Me.Active.TabIndex = 14
        Me.Active.Text = "Aktív"
        '
        'Request
        '
        Me.Request.Enabled = False
        Me.ErrorProvider1.SetIconAlignment(Me.Request, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ErrorProvider1.SetIconPadding(Me.Request, 27)
        Me.Request.Location = New System.Drawing.Point(48, 152)
        Me.Request.Name = "Request"
        Me.Request.Size = New System.Drawing.Size(152, 16)
        Me.Request.TabIndex = 10
        Me.Request.Text = "Lekérés"
        '
        'Edit_Request
        '
        Me.Edit_Request.Location = New System.Drawing.Point(24, 152)
        Me.Edit_Request.Name = "Edit_Request"
        Me.Edit_Request.Size = New System.Drawing.Size(16, 16)
        Me.Edit_Request.TabIndex = 9
        Me.Edit_Request.Text = "CheckBox6"
        '
        'Edit_Cont
        '
        Me.Edit_Cont.Location = New System.Drawing.Point(24, 56)
        Me.Edit_Cont.Name = "Edit_Cont"
        Me.Edit_Cont.Size = New System.Drawing.Size(16, 16)
        Me.Edit_Cont.TabIndex = 1
        Me.Edit_Cont.Text = "CheckBox1"
        '
        'Guarantee
        '
        Me.Guarantee.Enabled = False
        Me.Guarantee.Location = New System.Drawing.Point(48, 176)
        Me.Guarantee.Name = "Guarantee"
        Me.Guarantee.Size = New System.Drawing.Size(152, 16)
        Me.Guarantee.TabIndex = 12
        Me.Guarantee.Text = "Kötbérm. lemond. hatidő"
        '
        'Edit_Guarantee
        '
        Me.Edit_Guarantee.Location = New System.Drawing.Point(24, 176)
        Me.Edit_Guarantee.Name = "Edit_Guarantee"
        Me.Edit_Guarantee.Size = New System.Drawing.Size(16, 16)
        Me.Edit_Guarantee.TabIndex = 11
        Me.Edit_Guarantee.Text = "CheckBox6"
        '
        'Cont
        '
        Me.Cont.Enabled = False
        Me.ErrorProvider1.SetIconAlignment(Me.Cont, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ErrorProvider1.SetIconPadding(Me.Cont, 27)
        Me.Cont.Location = New System.Drawing.Point(48, 56)
        Me.Cont.Name = "Cont"
        Me.Cont.Size = New System.Drawing.Size(152, 16)
        Me.Cont.TabIndex = 2
        Me.Cont.Text = "Kontingens"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.DateFrom)
        Me.GroupBox2.Controls.Add(Me.DateTo)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 56)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Intervallum"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.Icon = CType(resources.GetObject("ErrorProvider1.Icon"), System.Drawing.Icon)
        '
        'DateGuarantee
        '
        Me.DateGuarantee.AllowDbNull = False
        Me.DateGuarantee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DateGuarantee.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        '
        '
        '
        Me.DateGuarantee.Calendar.ShowClearButton = False
        Me.DateGuarantee.CustomFormat = "yyyy.MM.dd."
        Me.DateGuarantee.Enabled = False
        Me.DateGuarantee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DateGuarantee.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.DateGuarantee.Location = New System.Drawing.Point(48, 197)
        Me.DateGuarantee.Name = "DateGuarantee"
        Me.DateGuarantee.Size = New System.Drawing.Size(96, 20)
        Me.DateGuarantee.TabIndex = 202
        Me.DateGuarantee.Tag = "INPUT"
        Me.DateGuarantee.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Edit_DateGuarantee
        '
        Me.Edit_DateGuarantee.Location = New System.Drawing.Point(24, 199)
        Me.Edit_DateGuarantee.Name = "Edit_DateGuarantee"
        Me.Edit_DateGuarantee.Size = New System.Drawing.Size(16, 16)
        Me.Edit_DateGuarantee.TabIndex = 252
        Me.Edit_DateGuarantee.Text = "CheckBox2"
        '
        'B2B
        '
        Me.B2B.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.B2B.DataType = GetType(Integer)
        Me.B2B.Enabled = False
        Me.B2B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider1.SetIconAlignment(Me.B2B, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ErrorProvider1.SetIconPadding(Me.B2B, 27)
        Me.B2B.Location = New System.Drawing.Point(48, 104)
        Me.B2B.MaxLength = 255
        Me.B2B.Name = "B2B"
        Me.B2B.NumericInputKeys = CType(200, C1.Win.C1Input.NumericInputKeyFlags)
        Me.B2B.PostValidation.ErrorMessage = "A maximális érték 255."
        Me.B2B.PostValidation.Inherit = C1.Win.C1Input.PostValidationInheritFlags.NumericEdit
        Me.B2B.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(0, Long), CType(255, Long), True, True)})
        Me.B2B.Size = New System.Drawing.Size(72, 20)
        Me.B2B.TabIndex = 253
        Me.B2B.Tag = "INPUT"
        Me.B2B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.B2B.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.Spinner
        '
        'B2C
        '
        Me.B2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.B2C.DataType = GetType(Integer)
        Me.B2C.Enabled = False
        Me.B2C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider1.SetIconAlignment(Me.B2C, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ErrorProvider1.SetIconPadding(Me.B2C, 27)
        Me.B2C.Location = New System.Drawing.Point(48, 128)
        Me.B2C.MaxLength = 255
        Me.B2C.Name = "B2C"
        Me.B2C.NumericInputKeys = CType(200, C1.Win.C1Input.NumericInputKeyFlags)
        Me.B2C.PostValidation.ErrorMessage = "A maximális érték 255."
        Me.B2C.PostValidation.Inherit = C1.Win.C1Input.PostValidationInheritFlags.NumericEdit
        Me.B2C.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(CType(0, Long), CType(255, Long), True, True)})
        Me.B2C.Size = New System.Drawing.Size(72, 20)
        Me.B2C.TabIndex = 254
        Me.B2C.Tag = "INPUT"
        Me.B2C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.B2C.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.Spinner
        '
        'daldelorModDel
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(256, 359)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CancelBTN)
        Me.Controls.Add(Me.OkBTN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "daldelorModDel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Dátumkezelés - szerkesztés"
        CType(Me.DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Amount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DateGuarantee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B2C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
