Imports System.Data.SqlClient


Partial Public Class daldelorClient
    Inherits CaltaVik.DataForm
#Region " Windows Form Designer generated code "

#End Region

End Class
