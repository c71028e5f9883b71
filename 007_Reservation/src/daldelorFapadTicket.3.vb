#Region " Imports "

Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Resources
Imports CaltaVik.ListFunctions
Imports System.Data.SqlClient
#End Region


Partial Public Class daldelorFapadTicket
    Inherits CaltaVik.DataForm

End Class
