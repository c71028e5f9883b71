' A supplier record loaded from istSupplier, together with its supplier type row and, when linked,
' a reservation. RefreshFromDatabase fills the tables that every getter reads from row 0, so the
' getters depend on it having run first. GetPayedSumInOutSql builds the queries that total this
' supplier's cash receipts.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Public Class SupplierClass
    Inherits AbstractDataClass

    Private _SupplierTypeTable As System.Data.DataTable
    Public ReadOnly Property SupplierTypeTable() As System.Data.DataTable
        Get
            Return _SupplierTypeTable
        End Get
    End Property

    Private _Reservation As ReservationClass
    Public ReadOnly Property Reservation() As ReservationClass
        Get
            Return _Reservation
        End Get
    End Property

    Public ReadOnly Property SuppUniId() As Integer
        Get
            Return MyID
        End Get
    End Property

    Public ReadOnly Property CurrencyUniId() As Integer
        Get
            ' These getters read row 0 of the supplier table and convert the column. They throw if
            ' the table has no row.
            Return CType(MyDataTable.Rows(0).Item("supp_curr_UniId"), Integer)
        End Get
    End Property

    Public ReadOnly Property SuppPrice() As Decimal
        Get
            Return CType(MyDataTable.Rows(0).Item("supp_Price"), Decimal)
        End Get
    End Property

    Public ReadOnly Property SuppPositionNumber() As String
        Get
            Return CStr(MyDataTable.Rows(0).Item("supp_PositionNumber"))
        End Get
    End Property

    Public ReadOnly Property SuppNumber() As String
        Get
            Return CStr(MyDataTable.Rows(0).Item("supp_Number"))
        End Get
    End Property

    Public ReadOnly Property SuppName() As String
        Get
            Return CStr(MyDataTable.Rows(0).Item("supp_Name"))
        End Get
    End Property

    Public ReadOnly Property SuppTypeName() As String
        Get
            Return CStr(_SupplierTypeTable.Rows(0).Item("supptype_Name"))
        End Get
    End Property

    Public ReadOnly Property SuppResTechId() As Integer
        Get
            Return CInt(MyDataTable.Rows(0).Item("supp_res_TechId"))
        End Get
    End Property

    Public ReadOnly Property SuppPaymodeUniId() As Integer
        Get
            Return CInt(MyDataTable.Rows(0).Item("supp_paymode_UniId"))
        End Get
    End Property

    '------------------------------------------------------------

    Public Sub New(ByVal id As Integer, ByVal sql_conn As SqlConnection)
        MyBase.New(id, sql_conn)
    End Sub

    '------------------------------------------------------------

    Public Overrides Sub GetPayedSumInOutSql(ByRef _in As String, ByRef _out As String)
        ' Both queries total cashrec_PriceBase over active, non-storno receipts for this supplier,
        ' joined to their register. _out takes registers with cashreg_InOut=1 and _in those with
        ' 0. ISNULL makes either query return 0 when no receipt matches.
        _out = "SELECT ISNULL(SUM(cashrec_PriceBase), 0) FROM istCashReceipt, istCashRegister WHERE cashrec_SysActive=1 AND cashreg_InOut=1 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_storno=0 AND cashrec_supp_UniId=" & Me.MyID.ToString
        _in = "SELECT ISNULL(SUM(cashrec_PriceBase), 0) FROM istCashReceipt, istCashRegister WHERE cashrec_SysActive=1 AND cashreg_InOut=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_storno=0 AND cashrec_supp_UniId=" & Me.MyID.ToString
    End Sub

    '------------------------------------------------------------

    Public Overrides Sub RefreshFromDatabase()
        MyDataTable = Globals.ExecuteReader("SELECT * FROM istSupplier WHERE supp_UniId=" & MyID.ToString, Nothing, Nothing, False, Nothing, -1)
        ' The supplier type query uses the type id from the supplier row just loaded, so the
        ' supplier query must run first.
        _SupplierTypeTable = Globals.ExecuteReader("SELECT * FROM istSupplierType WHERE supptype_UniId=" & MyDataTable.Rows(0).Item("supp_supptype_UniId").ToString, Nothing, Nothing, False, Nothing, -1)

        ' A reservation is built only for a positive supp_res_TechId. Otherwise _Reservation is
        ' not cleared and keeps whatever it held before.
        If MyDataTable.Rows(0).Item("supp_res_TechId") > 0 Then
            _Reservation = New ReservationClass(CType(MyDataTable.Rows(0).Item("supp_res_TechId"), Integer), Me.SqlConn)
        End If
    End Sub

End Class
