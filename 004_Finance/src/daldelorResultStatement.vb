Imports System.Data.SqlClient
Imports CaltaVik

''' <summary>
''' Result statement (Eredmény kimutatás) of a period: the customer invoices (istInvoice, type 1)
''' and the supplier invoices (istSupplier) whose fulfilment falls in it, in HUF, and their
''' difference.
''' </summary>
Public Class daldelorResultStatement
    Inherits CaltaVik.DataForm

    Friend WithEvents FromLabel As System.Windows.Forms.Label
    Friend WithEvents DateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToLabel As System.Windows.Forms.Label
    Friend WithEvents DateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents CalculateBTN As System.Windows.Forms.Button
    Friend WithEvents IncomeLabel As System.Windows.Forms.Label
    Friend WithEvents Income As System.Windows.Forms.TextBox
    Friend WithEvents ExpenseLabel As System.Windows.Forms.Label
    Friend WithEvents Expense As System.Windows.Forms.TextBox
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents Result As System.Windows.Forms.TextBox

    Private Const SqlIncome As String = "SELECT ISNULL(SUM(inv_PriceHUF), 0) FROM istInvoice WHERE inv_invtype_UniId = 1 AND inv_FulFilmentDate >= @DateFrom AND inv_FulFilmentDate < @DateTo"
    Private Const SqlExpense As String = "SELECT ISNULL(SUM(supp_PriceHUF), 0) FROM istSupplier WHERE supp_FulFilmentDate >= @DateFrom AND supp_FulFilmentDate < @DateTo"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.FromLabel = New System.Windows.Forms.Label
        Me.DateFrom = New System.Windows.Forms.DateTimePicker
        Me.ToLabel = New System.Windows.Forms.Label
        Me.DateTo = New System.Windows.Forms.DateTimePicker
        Me.CalculateBTN = New System.Windows.Forms.Button
        Me.IncomeLabel = New System.Windows.Forms.Label
        Me.Income = New System.Windows.Forms.TextBox
        Me.ExpenseLabel = New System.Windows.Forms.Label
        Me.Expense = New System.Windows.Forms.TextBox
        Me.ResultLabel = New System.Windows.Forms.Label
        Me.Result = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        Me.FromLabel.Location = New System.Drawing.Point(8, 12)
        Me.FromLabel.Size = New System.Drawing.Size(96, 20)
        Me.FromLabel.Text = "Időszak kezdete"
        Me.DateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateFrom.Location = New System.Drawing.Point(112, 8)
        Me.DateFrom.Name = "DateFrom"
        Me.DateFrom.Size = New System.Drawing.Size(120, 20)
        Me.DateFrom.TabIndex = 0
        Me.DateFrom.Tag = "CONTROL"
        Me.ToLabel.Location = New System.Drawing.Point(8, 38)
        Me.ToLabel.Size = New System.Drawing.Size(96, 20)
        Me.ToLabel.Text = "Időszak vége"
        Me.DateTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTo.Location = New System.Drawing.Point(112, 34)
        Me.DateTo.Name = "DateTo"
        Me.DateTo.Size = New System.Drawing.Size(120, 20)
        Me.DateTo.TabIndex = 1
        Me.DateTo.Tag = "CONTROL"
        Me.CalculateBTN.Location = New System.Drawing.Point(240, 32)
        Me.CalculateBTN.Name = "CalculateBTN"
        Me.CalculateBTN.Size = New System.Drawing.Size(80, 23)
        Me.CalculateBTN.TabIndex = 2
        Me.CalculateBTN.Tag = "CONTROL"
        Me.CalculateBTN.Text = "Számolás"
        Me.IncomeLabel.Location = New System.Drawing.Point(8, 76)
        Me.IncomeLabel.Size = New System.Drawing.Size(96, 20)
        Me.IncomeLabel.Text = "Bevétel"
        Me.Income.Location = New System.Drawing.Point(112, 72)
        Me.Income.Name = "Income"
        Me.Income.ReadOnly = True
        Me.Income.Size = New System.Drawing.Size(120, 20)
        Me.Income.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ExpenseLabel.Location = New System.Drawing.Point(8, 102)
        Me.ExpenseLabel.Size = New System.Drawing.Size(96, 20)
        Me.ExpenseLabel.Text = "Ráfordítás"
        Me.Expense.Location = New System.Drawing.Point(112, 98)
        Me.Expense.Name = "Expense"
        Me.Expense.ReadOnly = True
        Me.Expense.Size = New System.Drawing.Size(120, 20)
        Me.Expense.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ResultLabel.Location = New System.Drawing.Point(8, 128)
        Me.ResultLabel.Size = New System.Drawing.Size(96, 20)
        Me.ResultLabel.Text = "Eredmény"
        Me.Result.Location = New System.Drawing.Point(112, 124)
        Me.Result.Name = "Result"
        Me.Result.ReadOnly = True
        Me.Result.Size = New System.Drawing.Size(120, 20)
        Me.Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ClientSize = New System.Drawing.Size(328, 156)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Result, Me.ResultLabel, Me.Expense, Me.ExpenseLabel, Me.Income, Me.IncomeLabel, Me.CalculateBTN, Me.DateTo, Me.ToLabel, Me.DateFrom, Me.FromLabel})
        Me.Name = "daldelorResultStatement"
        Me.Text = "Eredmény kimutatás"
        Me.ResumeLayout(False)
    End Sub

    Private Sub daldelorResultStatement__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(False, False, False, False, False, False, True)
        ' The current year up to today.
        DateFrom.Value = New Date(Today.Year, 1, 1)
        ' A DateFrom later than DateTo gives an empty range, so both sums and the result come out
        ' 0.
        DateTo.Value = Today
    End Sub

    Private Sub CalculateBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculateBTN.Click
        ' Each Sum call opens its own connection and runs its query alone, so the two figures come
        ' from separate reads.
        Dim IncomeSum As Decimal = Sum(SqlIncome)
        Dim ExpenseSum As Decimal = Sum(SqlExpense)
        Income.Text = IncomeSum.ToString("N2")
        Expense.Text = ExpenseSum.ToString("N2")
        ' The result is income minus expense, shown with N2 in the current culture. For example,
        ' 1000000 - 400000 = 600000 shows as 600,000.00, and a loss shows negative.
        Result.Text = (IncomeSum - ExpenseSum).ToString("N2")
    End Sub

    ''' <summary>
    ''' The sum of the period; the last day counts whole.
    ''' </summary>
    Private Function Sum(ByVal Sql As String) As Decimal
        Using Cmd As New SqlCommand(Sql, New SqlConnection(Globals.ConnectionString))
            Cmd.Parameters.Add(New SqlParameter("@DateFrom", SqlDbType.DateTime)).Value = DateFrom.Value.Date
            ' .Date drops the pickers' time of day, and AddDays(1) moves the exclusive end to the
            ' next midnight. A fulfilment at 15:30 on the last chosen day still falls before it
            ' and is counted.
            Cmd.Parameters.Add(New SqlParameter("@DateTo", SqlDbType.DateTime)).Value = DateTo.Value.Date.AddDays(1)
            Cmd.Connection.Open()
            Try
                Return CDec(Cmd.ExecuteScalar())
            Finally
                ' Finally closes the inline connection even when the query throws. The Using block
                ' disposes only the command.
                Cmd.Connection.Close()
            End Try
        End Using
    End Function

End Class
