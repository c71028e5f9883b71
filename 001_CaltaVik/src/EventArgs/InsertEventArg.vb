' Bundles the row view, the AvailGrid and the cancel and close flags for an insert; the
' constructor never sets UserData, so it starts as Nothing.
Namespace EventArgs
Public Class InsertEventArg
	Inherits System.EventArgs

	Public DataRowView As System.Data.DataRowView
	Public Avail As AvailGrid
    Public Cancel As Boolean
    Public Close As Boolean 'Bezárja-e az űrlapot
    Public UserData As Object = Nothing

    Public Sub New(ByVal Cancel As Boolean, ByVal DataRowView As System.Data.DataRowView, ByVal Avail As AvailGrid, ByVal Close As Boolean)
        Me.DataRowView = DataRowView
        Me.Avail = Avail
        Me.Cancel = Cancel
        Me.Close = Close
    End Sub

End Class
End Namespace
