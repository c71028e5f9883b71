' The DataSet that BradeNoConfig keeps its settings in: one table, konfigT, with the columns the class reads.
Public Class BradeNoConfigDS
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "BradeNoConfigDS"
        ' A single table named konfigT. Each column's type is fixed by the list its name is in:
        ' text, whole number or true/false.
        Dim t As New DataTable("konfigT")
        For Each name As String In New String() {"autologin_login", "autologin_password", "sql_hostname", "sql_database", _
                "sql_login", "sql_password", "iserver_UpdateURL"}
            ' A value put into one of these columns must convert to its type.
            t.Columns.Add(name, GetType(String))
        Next
        For Each name As String In New String() {"office_id", "client_language", "bradeno_multiform", _
                "sql_port", "sql_packetsize", "sql_timeout", "da_timeout"}
            t.Columns.Add(name, GetType(Integer))
        Next
        For Each name As String In New String() {"sql_encryption", "nist_time"}
            t.Columns.Add(name, GetType(Boolean))
        Next
        Me.Tables.Add(t)
    End Sub
End Class
