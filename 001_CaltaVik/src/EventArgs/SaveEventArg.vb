' Carries a cancel flag and an SqlTransaction, both public fields that the receiver may read or
' replace.
Namespace EventArgs
Public Class SaveEventArg
	Inherits System.EventArgs

	Public Cancel As Boolean
	Public Transaction As System.Data.SqlClient.SqlTransaction

	Public Sub New(ByVal Cancel As Boolean, ByVal Transaction As System.Data.SqlClient.SqlTransaction)
		Me.Cancel = Cancel
		Me.Transaction = Transaction
	End Sub

End Class
End Namespace
