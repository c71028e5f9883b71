' The DataSet that BradeNoConfig keeps its settings in: one table, konfigT, with the columns the class reads.
Public Class BradeNoConfigDS
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        ' WriteXml uses DataSetName as the root element name of the XML it writes for these
        ' settings.
        Me.DataSetName = "BradeNoConfigDS"
        Dim t As New DataTable("konfigT")
        For Each name As String In New String() {"smtp_server", "smtp_from", "smtp_to", "smtp_subject", _
                "autologin_login", "autologin_password", "sql_hostname", "sql_database", "sql_login", "sql_password", _
                "mitenia_hostname", "mitenia_login", "mitenia_password", "iserver_IP", "iserver_UpdateURL"}
            ' There are fifteen text columns. A cell that was never set holds DBNull, not an empty
            ' string.
            t.Columns.Add(name, GetType(String))
        Next
        For Each name As String In New String() {"office_id", "client_language", "bradeno_multiform", _
                "sql_port", "sql_packetsize", "sql_timeout"}
            t.Columns.Add(name, GetType(Integer))
        Next
        For Each name As String In New String() {"sql_encryption", "mod_reservation", "mod_finance", "mod_travelmaking", _
                "mod_travelin", "mod_flighttickets", "mod_bookkeeping", "mod_insurance", "mod_leadersinfo", _
                "mod_b2b", "mod_b2c", "mod_stock", "mod_humanres", "mod_complaint"}
            ' There are fourteen flag columns. Assigning a value that cannot convert to Boolean
            ' throws at assignment.
            t.Columns.Add(name, GetType(Boolean))
        Next
        Me.Tables.Add(t)
    End Sub
End Class
