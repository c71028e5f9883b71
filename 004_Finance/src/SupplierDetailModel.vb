Imports System.Data.SqlClient
Imports CaltaVik

''' <summary>
''' Detail lines (istSupplierDetail) of a supplier invoice. SupplierModel keeps one per header and
''' filters it by suppdet_supp_UniId; the insert, update and delete commands are built from the
''' select.
''' </summary>
Public Class SupplierDetailModel
    Inherits CaltaVik.AbstractModel

    Private Const SQL_SUPPLIERDETAIL_SELECT As String = "SELECT * FROM istSupplierDetail"

    Public Sub New(ByVal Connection As SqlConnection)
        MyBase.New(Connection)

        DS = New SupplierDS
        Table = DirectCast(DS, SupplierDS).istSupplierDetail

        Me.DataAdapter.SelectCommand.CommandText = SQL_SUPPLIERDETAIL_SELECT
        Me.FilterDataAdapter.SelectCommand.CommandText = SQL_SUPPLIERDETAIL_SELECT
        Me.GenerateSqlCommands = True
    End Sub

End Class
