''' <summary>
''' Asks how many more turns to make and how many days apart, then hands both to the owner's
''' Multiply (the transport line's containers or the program service's price periods).
''' </summary>
Public Class istMultiply
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumberOfTurnLBL As System.Windows.Forms.Label
    Friend WithEvents NumberOfTurn As System.Windows.Forms.NumericUpDown
    Friend WithEvents FrequentLBL As System.Windows.Forms.Label
    Friend WithEvents Frequent As System.Windows.Forms.NumericUpDown
    Friend WithEvents OkBTN As System.Windows.Forms.Button
    Friend WithEvents CancelBTN As System.Windows.Forms.Button

    ''' <summary>
    ''' Late-bound: the owner may be any object, but OkBTN_Click calls Multiply on it with two Short
    ''' counts.
    ''' </summary>
    Private _Owner As Object

    Public Sub New(ByVal Owner As Object)
        MyBase.New()
        _Owner = Owner
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.NumberOfTurnLBL = New System.Windows.Forms.Label
        Me.NumberOfTurn = New System.Windows.Forms.NumericUpDown
        Me.FrequentLBL = New System.Windows.Forms.Label
        Me.Frequent = New System.Windows.Forms.NumericUpDown
        Me.OkBTN = New System.Windows.Forms.Button
        Me.CancelBTN = New System.Windows.Forms.Button
        CType(Me.NumberOfTurn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frequent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumberOfTurnLBL
        '
        Me.NumberOfTurnLBL.Location = New System.Drawing.Point(8, 12)
        Me.NumberOfTurnLBL.Name = "NumberOfTurnLBL"
        Me.NumberOfTurnLBL.Size = New System.Drawing.Size(120, 16)
        Me.NumberOfTurnLBL.Text = "Fordulók száma:"
        '
        'NumberOfTurn
        '
        Me.NumberOfTurn.Location = New System.Drawing.Point(136, 8)
        Me.NumberOfTurn.Maximum = New Decimal(New Integer() {Short.MaxValue, 0, 0, 0})
        Me.NumberOfTurn.Name = "NumberOfTurn"
        Me.NumberOfTurn.Size = New System.Drawing.Size(72, 20)
        Me.NumberOfTurn.TabIndex = 0
        '
        'FrequentLBL
        '
        Me.FrequentLBL.Location = New System.Drawing.Point(8, 40)
        Me.FrequentLBL.Name = "FrequentLBL"
        Me.FrequentLBL.Size = New System.Drawing.Size(120, 16)
        Me.FrequentLBL.Text = "Gyakoriság (nap):"
        '
        'Frequent
        '
        Me.Frequent.Location = New System.Drawing.Point(136, 36)
        Me.Frequent.Maximum = New Decimal(New Integer() {Short.MaxValue, 0, 0, 0})
        Me.Frequent.Name = "Frequent"
        Me.Frequent.Size = New System.Drawing.Size(72, 20)
        Me.Frequent.TabIndex = 1
        Me.Frequent.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'OkBTN
        '
        Me.OkBTN.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkBTN.Location = New System.Drawing.Point(56, 68)
        Me.OkBTN.Name = "OkBTN"
        Me.OkBTN.Size = New System.Drawing.Size(72, 23)
        Me.OkBTN.TabIndex = 2
        Me.OkBTN.Text = "OK"
        '
        'CancelBTN
        '
        Me.CancelBTN.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBTN.Location = New System.Drawing.Point(136, 68)
        Me.CancelBTN.Name = "CancelBTN"
        Me.CancelBTN.Size = New System.Drawing.Size(72, 23)
        Me.CancelBTN.TabIndex = 3
        Me.CancelBTN.Text = "Mégsem"
        '
        'istMultiply
        '
        Me.AcceptButton = Me.OkBTN
        Me.CancelButton = Me.CancelBTN
        Me.ClientSize = New System.Drawing.Size(216, 100)
        Me.Controls.Add(Me.NumberOfTurnLBL)
        Me.Controls.Add(Me.NumberOfTurn)
        Me.Controls.Add(Me.FrequentLBL)
        Me.Controls.Add(Me.Frequent)
        Me.Controls.Add(Me.OkBTN)
        Me.Controls.Add(Me.CancelBTN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "istMultiply"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Többszörözés"
        CType(Me.NumberOfTurn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frequent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Private Sub OkBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBTN.Click
        ' Runs before OkBTN's DialogResult closes the dialog. CShort fits because both boxes stop
        ' at Short.MaxValue.
        _Owner.Multiply(CShort(NumberOfTurn.Value), CShort(Frequent.Value))
    End Sub

End Class
