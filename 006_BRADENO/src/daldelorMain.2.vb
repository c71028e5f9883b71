Imports System.Data.SqlClient
Imports Base.Kernel
Imports Base.Kernel.Security
Imports Base.Kernel.Common
Imports CrystalDecisions.CrystalReports.Engine
Imports CaltaVik.FOLTCommon

Partial Public Class daldelorMain
    Inherits CaltaVik.MainForm

#Region "Windows Form Designer generated code "

#End Region

End Class
