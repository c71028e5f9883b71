Imports System.Data.SqlClient
Imports System.Data
''' <summary>
''' Abszttakt adatforrás osztály.
''' </summary>
Public MustInherit Class AbstractDataClass

    ''' <summary>
    ''' Adatbázis kapcsolat.
    ''' </summary>
    Protected SqlConn As SqlConnection

    ''' <summary>
    ''' Az elem azonosítója.
    ''' </summary>
    Protected MyID As Integer

    ''' <summary>
    ''' Az elem adatait tartalmazó DataTable objektum.
    ''' </summary>
    Protected MyDataTable As DataTable

    ''' <summary>
    ''' Feltölti a DataTable-t, végigveszi MyId-nak megfelelő elemet.
    ''' </summary>
    Public MustOverride Sub RefreshFromDatabase()

    ''' <summary>
    ''' Visszaadja a bevételi / kiadási bizonylat adatait.
    ''' </summary>
    ''' <returns>Visszaadja a bevételi / kiadási bizonylat adatait.</returns>
    Public Overridable Function GetCashReceiptDatatable() As DataTable

    End Function

    ''' <summary>
    ''' MyDatatable-nek a getter féle framenek.
    ''' </summary>
    Public ReadOnly Property MainTable() As DataTable
        Get
            Return MyDataTable
        End Get
    End Property

    ''' <summary>
    ''' Konstruktor.
    ''' </summary>
    ''' <param name="id">Az elem azonosítója.</param>
    ''' <param name="sql_conn">Adatbázis kapcsolat.</param>
    Public Sub New(ByVal id As Integer, ByVal sql_conn As SqlConnection)
        Me.MyID = id
        Me.SqlConn = sql_conn
        Me.RefreshFromDatabase()
    End Sub

    ''' <summary>
    ''' Ellenőrzi, hogy a DataTable-nek van-e legalább egy eleme.
    ''' </summary>
    ''' <returns>Igaz, ha a DataTable-ben van legalább egy sor.</returns>
    Public Function NotEmpty() As Boolean
        Return (Me.MyDataTable.Rows.Count > 0)
    End Function

    ''' <summary>
    ''' Visszaadja a befolyt és a kifizetett összeget lekérdező SQL parancsokat.
    ''' </summary>
    ''' <param name="_in">A befolyt összeg SQL parancsa.</param>
    ''' <param name="_out">A kifizetett összeg SQL parancsa.</param>
    Public MustOverride Sub GetPayedSumInOutSql(ByRef _in As String, ByRef _out As String)

    ''' <summary>
    ''' Kiszámolja a kifizetett összeget a bevételek és a kiadások alapján.
    ''' </summary>
    ''' <param name="income">A bevételek hozzáadása.</param>
    ''' <param name="outcome">A kiadások levonása.</param>
    Public Function PayedSum(ByVal income As Boolean, ByVal outcome As Boolean, Optional ByVal PaymentMode As Integer = 0, Optional ByVal PaymentModeNot As Integer = 0, Optional ByVal InvoiceTypeNot As Integer = 0) As Decimal
        Dim conn As SqlConnection
        Dim trans As SqlTransaction
        Try
            Dim sum As Decimal = 0
            conn = SqlConn
            conn.Open()
            Dim cmd As SqlCommand = conn.CreateCommand()
            trans = conn.BeginTransaction("PayedSum")
            cmd.Connection = conn
            cmd.Transaction = trans

            Dim i_query As String
            Dim o_query As String
            Me.GetPayedSumInOutSql(i_query, o_query)

            Dim ExprString = ""

            If PaymentMode > 0 Then
                ExprString &= " AND cashreg_cashregtype_UniId=" & PaymentMode.ToString
            End If

            If PaymentModeNot > 0 Then
                ExprString &= " AND cashreg_cashregtype_UniId<>" & PaymentModeNot.ToString
            End If

            If (InvoiceTypeNot > 0) Then
                ExprString &= " AND inv_invtype_UniId<>" & InvoiceTypeNot.ToString
            End If

            If (ExprString.Length > 0) Then
                ExprString = ExprString.Substring(5)

                i_query &= " AND (" & ExprString & ")"
                o_query &= " AND (" & ExprString & ")"
            End If

            If income Then
                cmd.CommandText = i_query
                sum += cmd.ExecuteScalar()
            End If

            If outcome Then
                cmd.CommandText = o_query
                sum -= cmd.ExecuteScalar()
            End If

            trans.Commit()
            Return sum

        Finally

            Try
                If trans IsNot Nothing Then trans.Rollback()
            Catch ex As InvalidOperationException
                ' Do nothing here
            End Try

            If (conn.State <> ConnectionState.Closed) Then
                conn.Close()
            End If
        End Try
    End Function

End Class
