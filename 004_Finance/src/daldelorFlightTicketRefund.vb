' Shows a dialog for entering the reduced amounts of a flight ticket refund: price, tax,
' registration fee, handling fee and discount. The caller sets the five properties first. Each
' setter fills its input control and stores the original amount in a backup field. The caller then
' shows the dialog and, after an OK result, reads the properties back. Next checks the edits
' against the backups, and Back cancels.
Imports CaltaVik


Public Class daldelorFlightTicketRefund

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
	End Sub

	''' <summary>
	''' These hold the original amounts captured by the property setters. NextButton_Click compares
	''' against them, so the properties must be set before the dialog is shown; otherwise every
	''' backup stays zero.
	''' </summary>
	Private BackupPrice, BackupTax, BackupRegfee, BackupHandlingfee, BackupDiscount As Decimal

	''' <summary>
	''' The getter reads the control's current value, so after editing it returns the user's amount
	''' rather than the backup. The four properties below follow the same pattern.
	''' </summary>
	Public Property Price() As Decimal
		Get
			Return CDec(Me.ft_Price.Value)
		End Get
		Set(ByVal Value As Decimal)
			Me.ft_Price.Value = Value
			BackupPrice = Value
		End Set
	End Property
    Public Property Tax() As Decimal
        Get
            Return CDec(Me.ft_TAX.Value)
        End Get
        Set(ByVal Value As Decimal)
            Me.ft_TAX.Value = Value
            BackupTax = Value
        End Set
    End Property
    Public Property Regfee() As Decimal
        Get
            Return CDec(Me.ft_Regfee.Value)
        End Get
        Set(ByVal Value As Decimal)
            Me.ft_Regfee.Value = Value
            BackupRegfee = Value
        End Set
    End Property
    Public Property Handlingfee() As Decimal
        Get
            Return CDec(Me.ft_HandlingFee.Value)
        End Get
        Set(ByVal Value As Decimal)
            Me.ft_HandlingFee.Value = Value
            BackupHandlingfee = Value
        End Set
    End Property
    Public Property Discount() As Decimal
        Get
            Return CDec(Me.ft_Discount.Value)
        End Get
        Set(ByVal Value As Decimal)
            Me.ft_Discount.Value = Value
            BackupDiscount = Value
        End Set
    End Property


    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        Try
            ' Errors from an earlier attempt are cleared so that only the current failure is
            ' marked.
            Globals.ClearErrorsRecursive(Me, Me.ErrorProvider1, False, False)

            ' Each of these four amounts may be lowered or kept, but never raised. The discount is
            ' only checked as part of the sum test below.
            If Me.Price > Me.BackupPrice Then
                Throw New InputErrorException(Me.ft_Price, "Az új repjegy ára nem lehet nagyobb, mint az eredeti.")
            End If
            If Me.Tax > Me.BackupTax Then
                Throw New InputErrorException(Me.ft_TAX, "Az új reptéri illeték nem lehet nagyobb, mint az eredeti.")
            End If
            If Me.Regfee > Me.BackupRegfee Then
                Throw New InputErrorException(Me.ft_Regfee, "Az új regisztrációs díj nem lehet nagyobb, mint az eredeti.")
            End If
            If Me.Handlingfee > Me.BackupHandlingfee Then
                Throw New InputErrorException(Me.ft_HandlingFee, "Az új kezelési költség nem lehet nagyobb, mint az eredeti.")
            End If
            ' For example, with originals 100+20+5+3+0=128, lowering the price to 90 gives 118 and
            ' passes. Leaving everything unchanged gives 128 and is rejected, because the total
            ' must differ from the original.
            If Me.Price + Me.Tax + Me.Regfee + Me.Handlingfee + Me.Discount = Me.BackupPrice + Me.BackupTax + Me.BackupRegfee + Me.BackupHandlingfee + Me.BackupDiscount Then
                Throw New InputErrorException(Me.NextButton, "A szumma összeg megegyezik az eredetileg kiszámlázottal. Ez így nem visszatérítés.")
            End If

            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch eExc As InputErrorException
            ' The exception carries the offending control, so the error icon appears beside it and
            ' the dialog stays open for correction.
            Me.ErrorProvider1.SetError(eExc.ctrl, eExc.msg)
        End Try
    End Sub

    Private Sub daldelorFlightTicketRefund_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Globals.ClearErrorsRecursive(Me, Me.ErrorProvider1, False, False)
        Me.ft_Price.Focus()
    End Sub


End Class
