Imports System.Data.SqlClient
Imports CaltaVik

''' <summary>
''' Partners (istClient), read through filters such as client_airline_BSPCode. Avail gives the
''' addresses (objAvail) of the current partner.
''' </summary>
Public Class ClientModel
    Inherits CaltaVik.AbstractModel

    Private Const SQL_CLIENT_SELECT As String = "SELECT * FROM istClient"

    Public Sub New(ByVal Connection As SqlConnection)
        MyBase.New(Connection)

        DS = New ClientDS
        Table = DirectCast(DS, ClientDS).istClient

        Me.DataAdapter.SelectCommand.CommandText = SQL_CLIENT_SELECT
        Me.FilterDataAdapter.SelectCommand.CommandText = SQL_CLIENT_SELECT
    End Sub

    ''' <summary>
    ''' The objAvail rows of the current partner, loaded when asked for; Nothing without a current
    ''' partner.
    ''' </summary>
    Public ReadOnly Property Avail() As AvailModel
        Get
            If CurrentRow Is Nothing Then Return Nothing
            Dim model As New AvailModel(Connection)
            model.Init()
            model.Filters.Add(New SqlParameter("@avail_ForeignTable", "istClient"))
            model.Filters.Add(New SqlParameter("@avail_ForeignId", CType(CurrentRow, ClientDS.istClientRow).client_TechId))
            model.FilteredLoad()
            Return model
        End Get
    End Property

End Class

''' <summary>
''' Addresses, phones and internet contacts (objAvail) of one record, filtered by
''' avail_ForeignTable and avail_ForeignId.
''' </summary>
Public Class AvailModel
    Inherits CaltaVik.AbstractModel

    Private Const SQL_AVAIL_SELECT As String = "SELECT * FROM objAvail"

    Public Sub New(ByVal Connection As SqlConnection)
        MyBase.New(Connection)

        DS = New CaltaVik.BaseDataSet
        Table = DirectCast(DS, CaltaVik.BaseDataSet).objAvail

        Me.DataAdapter.SelectCommand.CommandText = SQL_AVAIL_SELECT
        Me.FilterDataAdapter.SelectCommand.CommandText = SQL_AVAIL_SELECT
    End Sub

End Class
