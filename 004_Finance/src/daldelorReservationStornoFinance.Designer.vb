Partial Class daldelorReservationStornoFinance
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OKBTN As System.Windows.Forms.Button
    Friend WithEvents CancelBTN As System.Windows.Forms.Button
    Public WithEvents res_Payable As C1.Win.C1Input.C1TextBox
    Public WithEvents res_Paid As C1.Win.C1Input.C1TextBox
    Public WithEvents res_Penalty As C1.Win.C1Input.C1TextBox
    Public WithEvents n_res_curr_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents PaymentMode As System.Windows.Forms.ComboBox
    Friend WithEvents CashRegister As System.Windows.Forms.ComboBox
    Friend WithEvents InvoiceStorno As System.Windows.Forms.CheckBox
    Friend WithEvents AdvanceInvoiceStorno As System.Windows.Forms.CheckBox
    Friend WithEvents CashReceiptOut As System.Windows.Forms.CheckBox
    Friend WithEvents CashReceiptIn As System.Windows.Forms.CheckBox
    Public WithEvents res_PaidValuta As C1.Win.C1Input.C1TextBox
    Public WithEvents res_PenaltyValuta As C1.Win.C1Input.C1TextBox
    Public WithEvents cashreg_curr_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents PenaltyInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CreditCardOut As System.Windows.Forms.CheckBox
    Friend WithEvents PayReqStorno As System.Windows.Forms.CheckBox
    Friend WithEvents InsuranceInvoiceStorno As System.Windows.Forms.CheckBox
    Friend WithEvents OppressStorno As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents PaidInsurance As C1.Win.C1Input.C1TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cashreg_curr_UniId = New System.Windows.Forms.ComboBox
        Me.res_PaidValuta = New C1.Win.C1Input.C1TextBox
        Me.res_PenaltyValuta = New C1.Win.C1Input.C1TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.n_res_curr_UniId = New System.Windows.Forms.ComboBox
        Me.res_Payable = New C1.Win.C1Input.C1TextBox
        Me.res_Paid = New C1.Win.C1Input.C1TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.res_Penalty = New C1.Win.C1Input.C1TextBox
        Me.InvoiceStorno = New System.Windows.Forms.CheckBox
        Me.AdvanceInvoiceStorno = New System.Windows.Forms.CheckBox
        Me.CashReceiptOut = New System.Windows.Forms.CheckBox
        Me.PenaltyInvoice = New System.Windows.Forms.CheckBox
        Me.CashReceiptIn = New System.Windows.Forms.CheckBox
        Me.PaymentMode = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CashRegister = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.OKBTN = New System.Windows.Forms.Button
        Me.CancelBTN = New System.Windows.Forms.Button
        Me.CreditCardOut = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PayReqStorno = New System.Windows.Forms.CheckBox
        Me.InsuranceInvoiceStorno = New System.Windows.Forms.CheckBox
        Me.OppressStorno = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.PaidInsurance = New C1.Win.C1Input.C1TextBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.res_PaidValuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_PenaltyValuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_Payable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_Paid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_Penalty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaidInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PaidInsurance)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cashreg_curr_UniId)
        Me.GroupBox1.Controls.Add(Me.res_PaidValuta)
        Me.GroupBox1.Controls.Add(Me.res_PenaltyValuta)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.n_res_curr_UniId)
        Me.GroupBox1.Controls.Add(Me.res_Payable)
        Me.GroupBox1.Controls.Add(Me.res_Paid)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.res_Penalty)
        Me.GroupBox1.Location = New System.Drawing.Point(192, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(248, 128)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'cashreg_curr_UniId
        '
        Me.cashreg_curr_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashreg_curr_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cashreg_curr_UniId.Enabled = False
        Me.cashreg_curr_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashreg_curr_UniId.ItemHeight = 13
        Me.cashreg_curr_UniId.Location = New System.Drawing.Point(160, 8)
        Me.cashreg_curr_UniId.Name = "cashreg_curr_UniId"
        Me.cashreg_curr_UniId.Size = New System.Drawing.Size(80, 21)
        Me.cashreg_curr_UniId.TabIndex = 188
        Me.cashreg_curr_UniId.Tag = ""
        '
        'res_PaidValuta
        '
        Me.res_PaidValuta.AllowDbNull = False
        Me.res_PaidValuta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.res_PaidValuta.CustomFormat = "#####,####0.#0"
        Me.res_PaidValuta.DataType = GetType(Decimal)
        Me.res_PaidValuta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.res_PaidValuta.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.res_PaidValuta.Location = New System.Drawing.Point(160, 56)
        Me.res_PaidValuta.Name = "res_PaidValuta"
        Me.res_PaidValuta.NullText = "0"
        Me.res_PaidValuta.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.res_PaidValuta.Size = New System.Drawing.Size(79, 19)
        Me.res_PaidValuta.TabIndex = 187
        Me.res_PaidValuta.Tag = Nothing
        Me.res_PaidValuta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.res_PaidValuta.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'res_PenaltyValuta
        '
        Me.res_PenaltyValuta.AllowDbNull = False
        Me.res_PenaltyValuta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.res_PenaltyValuta.CustomFormat = "#####,####0.#0"
        Me.res_PenaltyValuta.DataType = GetType(Decimal)
        Me.res_PenaltyValuta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.res_PenaltyValuta.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.res_PenaltyValuta.Location = New System.Drawing.Point(160, 104)
        Me.res_PenaltyValuta.Name = "res_PenaltyValuta"
        Me.res_PenaltyValuta.NullText = "0"
        Me.res_PenaltyValuta.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.res_PenaltyValuta.Size = New System.Drawing.Size(79, 19)
        Me.res_PenaltyValuta.TabIndex = 186
        Me.res_PenaltyValuta.Tag = Nothing
        Me.res_PenaltyValuta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.res_PenaltyValuta.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label53
        '
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(8, 56)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 16)
        Me.Label53.TabIndex = 184
        Me.Label53.Text = "Fizetve:"
        '
        'n_res_curr_UniId
        '
        Me.n_res_curr_UniId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.n_res_curr_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_res_curr_UniId.Enabled = False
        Me.n_res_curr_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.n_res_curr_UniId.ItemHeight = 13
        Me.n_res_curr_UniId.Location = New System.Drawing.Point(80, 8)
        Me.n_res_curr_UniId.Name = "n_res_curr_UniId"
        Me.n_res_curr_UniId.Size = New System.Drawing.Size(80, 21)
        Me.n_res_curr_UniId.TabIndex = 182
        Me.n_res_curr_UniId.Tag = ""
        '
        'res_Payable
        '
        Me.res_Payable.AllowDbNull = False
        Me.res_Payable.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.res_Payable.CustomFormat = "#####,####0.#0"
        Me.res_Payable.DataType = GetType(Decimal)
        Me.res_Payable.Enabled = False
        Me.res_Payable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.res_Payable.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.res_Payable.Location = New System.Drawing.Point(80, 32)
        Me.res_Payable.Name = "res_Payable"
        Me.res_Payable.NullText = "0"
        Me.res_Payable.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.res_Payable.Size = New System.Drawing.Size(79, 19)
        Me.res_Payable.TabIndex = 181
        Me.res_Payable.Tag = Nothing
        Me.res_Payable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.res_Payable.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'res_Paid
        '
        Me.res_Paid.AllowDbNull = False
        Me.res_Paid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.res_Paid.CustomFormat = "#####,####0.#0"
        Me.res_Paid.DataType = GetType(Decimal)
        Me.res_Paid.Enabled = False
        Me.res_Paid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.res_Paid.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.res_Paid.Location = New System.Drawing.Point(80, 56)
        Me.res_Paid.Name = "res_Paid"
        Me.res_Paid.NullText = "0"
        Me.res_Paid.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.res_Paid.Size = New System.Drawing.Size(79, 19)
        Me.res_Paid.TabIndex = 183
        Me.res_Paid.Tag = Nothing
        Me.res_Paid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.res_Paid.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(8, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 185
        Me.Label11.Text = "Fizetendő:"
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 107)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 180
        Me.Label1.Text = "Kötbér:"
        '
        'res_Penalty
        '
        Me.res_Penalty.AllowDbNull = False
        Me.res_Penalty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.res_Penalty.CustomFormat = "#####,####0.#0"
        Me.res_Penalty.DataType = GetType(Decimal)
        Me.res_Penalty.Enabled = False
        Me.res_Penalty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.res_Penalty.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.res_Penalty.Location = New System.Drawing.Point(80, 104)
        Me.res_Penalty.Name = "res_Penalty"
        Me.res_Penalty.NullText = "0"
        Me.res_Penalty.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.res_Penalty.Size = New System.Drawing.Size(79, 19)
        Me.res_Penalty.TabIndex = 179
        Me.res_Penalty.Tag = Nothing
        Me.res_Penalty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.res_Penalty.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'InvoiceStorno
        '
        Me.InvoiceStorno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InvoiceStorno.Location = New System.Drawing.Point(8, 8)
        Me.InvoiceStorno.Name = "InvoiceStorno"
        Me.InvoiceStorno.Size = New System.Drawing.Size(136, 16)
        Me.InvoiceStorno.TabIndex = 1
        Me.InvoiceStorno.Text = "Számlák stornózása"
        '
        'AdvanceInvoiceStorno
        '
        Me.AdvanceInvoiceStorno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AdvanceInvoiceStorno.Location = New System.Drawing.Point(8, 32)
        Me.AdvanceInvoiceStorno.Name = "AdvanceInvoiceStorno"
        Me.AdvanceInvoiceStorno.Size = New System.Drawing.Size(160, 16)
        Me.AdvanceInvoiceStorno.TabIndex = 2
        Me.AdvanceInvoiceStorno.Text = "Előlegszámlák stornózása"
        '
        'CashReceiptOut
        '
        Me.CashReceiptOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CashReceiptOut.Location = New System.Drawing.Point(8, 160)
        Me.CashReceiptOut.Name = "CashReceiptOut"
        Me.CashReceiptOut.Size = New System.Drawing.Size(152, 16)
        Me.CashReceiptOut.TabIndex = 3
        Me.CashReceiptOut.Text = "Kiadási p. (befizetésről)"
        '
        'PenaltyInvoice
        '
        Me.PenaltyInvoice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PenaltyInvoice.Location = New System.Drawing.Point(8, 184)
        Me.PenaltyInvoice.Name = "PenaltyInvoice"
        Me.PenaltyInvoice.Size = New System.Drawing.Size(96, 16)
        Me.PenaltyInvoice.TabIndex = 4
        Me.PenaltyInvoice.Text = "Kötbérszámla"
        '
        'CashReceiptIn
        '
        Me.CashReceiptIn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CashReceiptIn.Location = New System.Drawing.Point(8, 208)
        Me.CashReceiptIn.Name = "CashReceiptIn"
        Me.CashReceiptIn.Size = New System.Drawing.Size(160, 16)
        Me.CashReceiptIn.TabIndex = 5
        Me.CashReceiptIn.Text = "Bevételi p. (kötbérről)"
        '
        'PaymentMode
        '
        Me.PaymentMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PaymentMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaymentMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PaymentMode.ItemHeight = 13
        Me.PaymentMode.Location = New System.Drawing.Point(272, 136)
        Me.PaymentMode.Name = "PaymentMode"
        Me.PaymentMode.Size = New System.Drawing.Size(160, 21)
        Me.PaymentMode.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(200, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Fizetési mód:"
        '
        'CashRegister
        '
        Me.CashRegister.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CashRegister.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CashRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CashRegister.ItemHeight = 13
        Me.CashRegister.Location = New System.Drawing.Point(272, 160)
        Me.CashRegister.Name = "CashRegister"
        Me.CashRegister.Size = New System.Drawing.Size(160, 21)
        Me.CashRegister.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(200, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Pénztár:"
        '
        'OKBTN
        '
        Me.OKBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OKBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OKBTN.Location = New System.Drawing.Point(312, 200)
        Me.OKBTN.Name = "OKBTN"
        Me.OKBTN.Size = New System.Drawing.Size(56, 23)
        Me.OKBTN.TabIndex = 10
        Me.OKBTN.Text = "OK"
        '
        'CancelBTN
        '
        Me.CancelBTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBTN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelBTN.Location = New System.Drawing.Point(376, 200)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(56, 23)
        Me.CancelBTN.TabIndex = 11
        Me.CancelBTN.Text = "Mégse"
        Me.CancelBTN.Visible = False
        '
        'CreditCardOut
        '
        Me.CreditCardOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CreditCardOut.Location = New System.Drawing.Point(8, 136)
        Me.CreditCardOut.Name = "CreditCardOut"
        Me.CreditCardOut.Size = New System.Drawing.Size(192, 16)
        Me.CreditCardOut.TabIndex = 12
        Me.CreditCardOut.Text = "Hitelkártya visszaf. (befizetésről)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(176, 8)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        '
        'PayReqStorno
        '
        Me.PayReqStorno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PayReqStorno.Location = New System.Drawing.Point(8, 56)
        Me.PayReqStorno.Name = "PayReqStorno"
        Me.PayReqStorno.Size = New System.Drawing.Size(160, 16)
        Me.PayReqStorno.TabIndex = 14
        Me.PayReqStorno.Text = "Fizetésbekérők stornózása"
        '
        'InsuranceInvoiceStorno
        '
        Me.InsuranceInvoiceStorno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InsuranceInvoiceStorno.Location = New System.Drawing.Point(8, 80)
        Me.InsuranceInvoiceStorno.Name = "InsuranceInvoiceStorno"
        Me.InsuranceInvoiceStorno.Size = New System.Drawing.Size(232, 16)
        Me.InsuranceInvoiceStorno.TabIndex = 15
        Me.InsuranceInvoiceStorno.Text = "Biztosítás számlák stornózása"
        '
        'OppressStorno
        '
        Me.OppressStorno.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OppressStorno.Location = New System.Drawing.Point(8, 104)
        Me.OppressStorno.Name = "OppressStorno"
        Me.OppressStorno.Size = New System.Drawing.Size(232, 16)
        Me.OppressStorno.TabIndex = 16
        Me.OppressStorno.Text = "Átterhelő számlák stornózása"
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 189
        Me.Label4.Text = "Biztosítás:"
        '
        'PaidInsurance
        '
        Me.PaidInsurance.AllowDbNull = False
        Me.PaidInsurance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PaidInsurance.CustomFormat = "#####,####0.#0"
        Me.PaidInsurance.DataType = GetType(Decimal)
        Me.PaidInsurance.Enabled = False
        Me.PaidInsurance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PaidInsurance.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.PaidInsurance.Location = New System.Drawing.Point(80, 80)
        Me.PaidInsurance.Name = "PaidInsurance"
        Me.PaidInsurance.NullText = "0"
        Me.PaidInsurance.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.PaidInsurance.Size = New System.Drawing.Size(79, 19)
        Me.PaidInsurance.TabIndex = 190
        Me.PaidInsurance.Tag = Nothing
        Me.PaidInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PaidInsurance.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'daldelorReservationStornoFinance
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(442, 232)
        Me.ControlBox = False
        Me.Controls.Add(Me.PayReqStorno)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CancelBTN)
        Me.Controls.Add(Me.OKBTN)
        Me.Controls.Add(Me.CashRegister)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PaymentMode)
        Me.Controls.Add(Me.CashReceiptIn)
        Me.Controls.Add(Me.PenaltyInvoice)
        Me.Controls.Add(Me.CashReceiptOut)
        Me.Controls.Add(Me.AdvanceInvoiceStorno)
        Me.Controls.Add(Me.InvoiceStorno)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CreditCardOut)
        Me.Controls.Add(Me.InsuranceInvoiceStorno)
        Me.Controls.Add(Me.OppressStorno)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "daldelorReservationStornoFinance"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Foglalás stornó pénzügy"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.res_PaidValuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_PenaltyValuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_Payable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_Paid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_Penalty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaidInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
