''' <summary>
''' Wraps one reservation record and its related rows from the database, exposing them as read-only
''' properties. RefreshFromDatabase loads the reservation row into the inherited MyDataTable first,
''' because the client query reads the tour-operator and sales client ids from that row. It then
''' loads passengers, details and two values from database functions. Most properties read the first
''' row of MyDataTable, so they fail until a refresh has loaded an active row. The sum methods
''' either query the database directly or, in GetPayedSumInOutSql, only build SQL for the caller to
''' run.
''' </summary>
Public Class ReservationClass
    Inherits AbstractDataClass

    ''' <summary>Values of ReservationType ([dbo].[GetReservationType]).</summary>
    Public Enum ReservationTypes
        Agency = 4
    End Enum

    ''' <summary>
    ''' Holds only the tour-operator and sales client rows of this reservation, which the two Trag
    ''' properties look up.
    ''' </summary>
    Private _ClientTable As DataTable
    Private _PassengerTable As DataTable
    Private _ResDetailTable As DataTable
    ''' <summary>
    ''' Cached result of [dbo].[GetReservationType], set by RefreshFromDatabase; InvoiceableSum
    ''' branches on it.
    ''' </summary>
    Private _ReservationType As Int16
    Private _ReservationOppressable As Boolean

    Public ReadOnly Property PassengerTable() As DataTable
        Get
            Return _PassengerTable
        End Get
    End Property

    Public ReadOnly Property ResTechId() As Integer
        Get
            Return MyID
        End Get
    End Property


    Public ReadOnly Property ResDateFrom() As Date
        Get
            ' The time of day is dropped, leaving midnight of the stored day.
            Return CDate(MyDataTable.Rows(0).Item("res_DateFrom")).Date
        End Get
    End Property

    Public ReadOnly Property ResDateTo() As Date
        Get
            Return CDate(MyDataTable.Rows(0).Item("res_DateTo")).Date
        End Get
    End Property

    Public ReadOnly Property ResNumber() As String
        Get
            ' Joins the number and sub-number with a slash, so "123" and "2" give "123/2".
            Return MyDataTable.Rows(0).Item("res_Number") + "/" + MyDataTable.Rows(0).Item("res_SubNumber")
        End Get
    End Property

    Public ReadOnly Property PositionNumber() As String
        Get
            Return MyDataTable.Rows(0).Item("res_PositionNumber")
        End Get
    End Property

    Public ReadOnly Property CurrencyUniId() As Integer
        Get
            Return MyDataTable.Rows(0).Item("res_curr_UniId")
        End Get
    End Property

    Public ReadOnly Property ResPrice() As Decimal
        Get
            Return MyDataTable.Rows(0).Item("res_Price")
        End Get
    End Property

    Public ReadOnly Property ResBrokerage() As Decimal
        Get
            Return MyDataTable.Rows(0).Item("res_Brokerage")
        End Get
    End Property

    Public ReadOnly Property ClientName() As String
        Get
            Return MyDataTable.Rows(0).Item("res_ClientName")
        End Get
    End Property

    Public ReadOnly Property ClientPostCode() As String
        Get
            Return MyDataTable.Rows(0).Item("res_ClientPostCode")
        End Get
    End Property

    Public ReadOnly Property ClientCity() As String
        Get
            Return MyDataTable.Rows(0).Item("res_ClientCity")
        End Get
    End Property

    Public ReadOnly Property ClientAddress() As String
        Get
            Return MyDataTable.Rows(0).Item("res_ClientAddress")
        End Get
    End Property

    Public ReadOnly Property ClientCountryUniId() As Object
        Get
            Return MyDataTable.Rows(0).Item("res_ClientCountry_UniId")
        End Get
    End Property

    Public ReadOnly Property ClientTourOperatorTechId() As Integer
        Get
            Return MyDataTable.Rows(0).Item("res_client_TechId_TourOperator")
        End Get
    End Property

    Public ReadOnly Property ClientSalesTechId() As Integer
        Get
            Return MyDataTable.Rows(0).Item("res_client_TechId_Sales")
        End Get
    End Property

    Public ReadOnly Property ClientTourOpertatorTragUniId() As Integer
        Get
            ' Takes the first loaded istClient row whose client_TechId matches. If that client was
            ' not loaded, for example because it is inactive, Select returns an empty array and
            ' the (0) index throws.
            Return _ClientTable.Select("client_TechId=" + ClientTourOperatorTechId.ToString)(0).Item("client_trag_UniId")
        End Get
    End Property

    Public ReadOnly Property ClientSalesTragUniId() As Integer
        Get
            Return _ClientTable.Select("client_TechId=" + ClientSalesTechId.ToString)(0).Item("client_trag_UniId")
        End Get
    End Property

    Public ReadOnly Property ResellerAgent() As Boolean
        Get
            Return MyDataTable.Rows(0).Item("res_ResellerAgent")
        End Get
    End Property

    Public ReadOnly Property ResellerConsignee() As Boolean
        Get
            Return MyDataTable.Rows(0).Item("res_ResellerConsignee")
        End Get
    End Property

    Public ReadOnly Property ReservationType() As Int16
        Get
            Return _ReservationType
        End Get
    End Property

    ''' <summary>
    ''' Default property that returns every detail row with this name, possibly none. Single quotes
    ''' are doubled for the filter expression, so O'Neil becomes resdet_Name='O''Neil'.
    ''' </summary>
    Public Default ReadOnly Property DetailByName(ByVal name As String) As DataRow()
        Get
            Return _ResDetailTable.Select("resdet_Name='" + Replace(name, "'", "''") + "'")
        End Get
    End Property

    Public ReadOnly Property ResDiscount() As Decimal
        Get
            Return MyDataTable.Rows(0).Item("res_Discount")
        End Get
    End Property

    Public ReadOnly Property BookingDate() As DateTime
        Get
            Return MyDataTable.Rows(0).Item("res_BookingDate")
        End Get
    End Property

    Public ReadOnly Property Status() As Integer
        Get
            Return MyDataTable.Rows(0).Item("res_resstat_UniId")
        End Get
    End Property

    Public ReadOnly Property IsOppressable() As Boolean
        Get
            Return _ReservationOppressable
        End Get
    End Property

    Sub New(ByVal id As Integer, ByVal sql_conn As SqlClient.SqlConnection)
        MyBase.New(id, sql_conn)
    End Sub

    Public Overrides Sub RefreshFromDatabase()
        ' This must run first, because the client query below reads both client ids from this row
        ' and most properties read Rows(0).
        MyDataTable = Globals.ExecuteReader("SELECT * FROM istReservation WHERE res_SysActive=1 AND res_TechId=" + ResTechId.ToString, Nothing, Nothing, False, Nothing, -1)
        _PassengerTable = Globals.ExecuteReader("SELECT * FROM istReservationPassenger WHERE respass_SysActive=1 AND respass_res_TechId=" + ResTechId.ToString, Nothing, Nothing, False, Nothing, -1)
        _ClientTable = Globals.ExecuteReader("SELECT * FROM istClient WHERE client_SysActive=1 AND (client_TechId=" + ClientTourOperatorTechId.ToString + " OR client_TechId=" + ClientSalesTechId.ToString + ")", SqlConn, Nothing, False, Nothing, -1)
        _ResDetailTable = Globals.ExecuteReader("SELECT * FROM istReservationDetail WHERE resdet_SysActive=1 AND resdet_res_TechId=" + Me.MyID.ToString, SqlConn, Nothing, False, Nothing, -1)
        _ReservationType = Globals.ExecuteScalar("SELECT [dbo].[GetReservationType](" + ResTechId.ToString + ")", SqlConn, False)
        _ReservationOppressable = CBool(Globals.ExecuteScalar("SELECT [dbo].[IsReservationOppressable](" + ResTechId.ToString + ")", SqlConn, False))

    End Sub


    ''' <summary>
    ''' Builds two queries without running them and returns them through the ByRef arguments. One
    ''' sums incoming receipts (cashreg_InOut=1) and the other outgoing ones (cashreg_InOut=0) for
    ''' this reservation, both skipping storno and inactive receipts. ISNULL makes each sum 0 when
    ''' nothing matches.
    ''' </summary>
    Public Overrides Sub GetPayedSumInOutSql(ByRef _in As String, ByRef _out As String)
        _in = "SELECT ISNULL(SUM(cashrec_PriceBase), 0) "
        _in += " FROM istCashRegister, istCashReceipt "
        _in += "    LEFT OUTER JOIN istInvoice ON cashrec_inv_UniId=inv_UniId "
        _in += " WHERE cashrec_SysActive=1 AND "
        _in += "    cashrec_Storno=0 AND "
        _in += "    cashreg_InOut=1 AND "
        _in += "    cashrec_cashreg_UniId=cashreg_UniId AND "
        _in += "    cashrec_res_TechId=" + MyID.ToString + " AND "
        ' Receipts without an invoice still count, because the left join leaves inv_Premium NULL
        ' for them. Only the incoming query excludes premium invoices.
        _in += "    (inv_Premium IS NULL OR inv_Premium=0)"

        _out = "SELECT ISNULL(SUM(cashrec_PriceBase), 0) "
        _out += " FROM istCashRegister, istCashReceipt "
        _out += "   LEFT OUTER JOIN istInvoice ON cashrec_inv_UniId=inv_UniId "
        _out += " WHERE cashrec_SysActive = 1 And cashrec_Storno = 0 And cashreg_InOut = 0 And cashrec_cashreg_UniId = cashreg_UniId And cashrec_res_TechId = " + MyID.ToString

    End Sub

    ''' <summary>
    ''' Sums inv_Price of this reservation's invoices of the given type that have no storno
    ''' reference (inv_inv_UniId_Storno = 0). If no invoice matches, the result is 0.
    ''' </summary>
    Public Function InvoicedSum(ByVal inv_invtype_UniId As Integer) As Decimal
        Dim sql As String

        sql = "SELECT ISNULL(SUM(inv_Price),0)"
        sql += " FROM istInvoice"
        sql += " WHERE inv_inv_UniId_Storno = 0 AND inv_invtype_UniId = " + inv_invtype_UniId.ToString + " AND inv_res_TechId = " + MyID.ToString

        Return Globals.ExecuteScalar(sql, Nothing, False)
    End Function

    ''' <summary>
    ''' For invoice types 3 and 4 the amount comes from the loaded row. With price 1000, brokerage
    ''' 100 and discount 50, reservation type 2 gives 850 and any other type gives 950. Other
    ''' invoice types ask [dbo].[GetInvoiceableSum], which is not passed inv_type.
    ''' </summary>
    Public Function InvoiceableSum(ByVal inv_type As Integer) As Decimal
        If inv_type = 3 Or inv_type = 4 Then
            Select Case Me.ReservationType
                Case 2
                    Return Me.ResPrice - Me.ResBrokerage - Me.ResDiscount
                Case Else
                    Return Me.ResPrice - Me.ResDiscount
            End Select
        End If
        Return Globals.ExecuteScalar("SELECT [dbo].[GetInvoiceableSum](" + Me.ResTechId.ToString + ")", SqlConn, False)
    End Function

    ''' <summary>
    ''' Calls the same database function as RefreshFromDatabase, but needs only the id, so no
    ''' instance has to be loaded.
    ''' </summary>
    Public Shared Function ReservationTypeByTechId(ByVal res_techid As Integer, ByVal conn As SqlClient.SqlConnection) As Int16
        Return Globals.ExecuteScalar("SELECT [dbo].[GetReservationType](" + res_techid.ToString + ")", conn, False)
    End Function

    ''' <summary>
    ''' Finds the reservation through an active passenger linked to a detail of the given insurance.
    ''' A result of zero or less returns Nothing instead of an instance.
    ''' </summary>
    Public Shared Function CreateFromInsurance(ByVal ins_UniId As Integer, ByVal conn As SqlClient.SqlConnection) As ReservationClass
        Dim res_techid As Integer
        Dim sql As String

        sql = "SELECT respass_res_TechId FROM istReservationPassenger, istInsuranceDetail WHERE insdet_UniId=respass_insdet_UniId AND respass_SysActive=1 AND insdet_ins_UniId=" + ins_UniId.ToString

        res_techid = Globals.ExecuteScalar(sql, conn, False)
        If res_techid > 0 Then
            Return New ReservationClass(res_techid, conn)
        End If
        Return Nothing
    End Function

End Class
