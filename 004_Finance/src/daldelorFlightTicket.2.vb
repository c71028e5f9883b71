Imports System.Data.SqlClient
Imports Resources

Partial Public Class daldelorFlightTicket
    Inherits CaltaVik.DataForm

#Region " Business logik variables "

#End Region

End Class
