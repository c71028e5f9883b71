''' <summary>
''' Fills a caller-supplied DataTable from a SQL query. Execute makes a fresh instance per call, and
''' ExecuteReader streams each row into the table, closing the reader and the connection in Finally.
''' An SqlException is logged and swallowed, so any rows read before it stay in the table.
''' </summary>
Public Class DataReader
	Private _CommandText As String
	Private _DataTable As DataTable
	Private _SqlDataReader As SqlClient.SqlDataReader
	Private _Connection As SqlClient.SqlConnection
	Private _Row As DataRow
	Private _Command As SqlClient.SqlCommand
	Private _Counter As Integer

	Private Sub ExecuteReader()
		_Connection = New SqlClient.SqlConnection(Globals.ConnectionString)
		Try
			_Command = New SqlClient.SqlCommand(_CommandText, _Connection)
			_Command.CommandTimeout = Globals.DataAdapterTimeout
			_Counter = 1
			_Connection.Open()
			_SqlDataReader = _Command.ExecuteReader

			Do While _SqlDataReader.Read
				_Row = _DataTable.NewRow
				' Values are copied by ordinal, so the table's columns must follow the query's
				' column order.
				For columnsCount As Int16 = 0 To _DataTable.Columns.Count - 1
					_Row(columnsCount) = _SqlDataReader.Item(columnsCount)
				Next
				_DataTable.Rows.Add(_Row)
				' Marks the row Unchanged so that it is not held as a pending insert.
				_Row.AcceptChanges()
				_Counter = _Counter + 1
			Loop
		Catch SQLEX As SqlClient.SqlException
			Globals.Log(SQLEX, "SQL hiba történt.", "", _CommandText)
			Exit Sub
		Finally
			If Not (_SqlDataReader Is Nothing) Then
				_SqlDataReader.Close()
			End If
			_Connection.Close()
		End Try
	End Sub

	Public Shared Sub Execute(ByVal CommandText As String, ByVal DataTable As DataTable)
		Dim _dr As New DataReader
		_dr._CommandText = CommandText
		_dr._DataTable = DataTable
		_dr.ExecuteReader()
	End Sub
End Class
