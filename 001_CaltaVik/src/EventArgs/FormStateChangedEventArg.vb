' Carries the single form state value reported with a form-state-changed event.
Namespace EventArgs
Public Class FormStateChangedEventArg
	Inherits System.EventArgs

	Public FormState As Enums.FormStates

	Public Sub New(ByVal FormState As Enums.FormStates)
		Me.FormState = FormState
	End Sub
End Class
End Namespace
