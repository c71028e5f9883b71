' Builds an insurance invoice from a reservation's detail line, and checks whether such an invoice
' already exists. The constructor stores insco_TechId, the calling form, the main window and the
' connection, and it reloads the shared detail name. GenerateFromReservation then reads the
' reservation and opens an invoice form under the main window. It fills one detail row and the
' header from the reservation, then fires the form's GenerateCancellation navigator event.
' GetInvoiceByReservation is shared and can run before any instance exists, so it loads the detail
' name itself when that name is still unset.
Imports System.Data.SqlClient

Public Class GenerateCancellationInvoice

#Region " Member variables "
    Dim SqlConn As SqlConnection
    Dim insco_TechId As Integer
    Dim MdiParent As CaltaVik.MainForm
    Dim CallForm As CaltaVik.DataForm
    Private frm As Finance.daldelorInsuranceInvoice
#End Region

#Region " Properties "
    ''' <summary>
    ''' Shared across all instances and set in the constructor, or by GetInvoiceByReservation
    ''' when it is still unset. The name used there is whatever was loaded last.
    ''' </summary>
    Private Shared detail_string As String
#End Region

#Region " Constructor "
    Public Sub New(ByVal _insco_techid As Integer, _
                    ByVal _callform As CaltaVik.DataForm, _
                    ByVal _mdiparent As CaltaVik.MainForm, _
                    ByVal _sqlconn As SqlConnection)
        insco_TechId = _insco_techid
        CallForm = _callform
        MdiParent = _mdiparent
        SqlConn = _sqlconn
        ' Reloaded on every construction, so each new instance overwrites the shared name that
        ' GetInvoiceByReservation also reads.
        detail_string = CaltaVik.Globals.GetMessage(464)
    End Sub
#End Region

#Region " Public functions "
    'Visszaadja, hogy a foglaláshoz van-e sztornó számla generálva.
    Shared Public Function GetInvoiceByReservation( _
                            ByVal res_TechId As Integer _
                            ) As DataRow
        ' Only res_TechId and detail_string enter the SQL text. The integer cannot carry quotes,
        ' and doubling apostrophes keeps a name such as O'X inside the string literal as O''X.
        Dim sql As String
        If detail_string Is Nothing Then detail_string = CaltaVik.Globals.GetMessage(464)
        sql = "SELECT istInsuranceInvoice.*  " & _
            "FROM istInsuranceInvoice  " & _
            "WHERE insinv_StornoNumber='' AND   insinv_Storno=0 AND   " & _
              "insinv_res_TechId=" & _
               res_TechId.ToString() & " AND " & _
              "  insinv_UniId IN (SELECT insinvdet_insinv_UniId FROM istInsuranceInvoiceDetail WHERE insinvdet_Name='" & Replace(detail_string, "'", "''") & "')"
        Dim rtn_dt As DataTable
        rtn_dt = CaltaVik.Globals.ExecuteReader(sql, Nothing, Nothing, False, Nothing, -1)
        ' When several rows match, only the first is returned, and with no ORDER BY the database
        ' decides which row comes first. No match returns Nothing.
        If (rtn_dt.Rows.Count > 0) Then
            Return rtn_dt.Rows(0)
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Needs an instance, because it uses the fields set in the constructor. Throws
    ''' NoCancellationOnReservationException when the reservation has no detail named detail_string.
    ''' </summary>
    Public Sub GenerateFromReservation(ByVal res_techid As Integer)
        Dim res As CaltaVik.ReservationClass
        res = New CaltaVik.ReservationClass(res_techid, SqlConn)
        Dim res_dets As DataRow()
        res_dets = res.DetailByName(detail_string)
        If (res_dets.Length = 0) Then
            Throw New NoCancellationOnReservationException()
        End If
        Dim price As Decimal
        ' Only the first matching detail's gross price is used, even when the reservation holds
        ' several details with that name.
        price = res_dets(0)("resdet_PriceGross")
        ' The form key is a colon followed by insco_TechId, so an id of 12 gives ":12".
        frm = New Finance.daldelorInsuranceInvoice(":" & insco_TechId.ToString(), 5, CaltaVik.Enums.FormTypes.SecondaryForm)
        ' The call goes through Object, so formbirth is bound late and resolved on MdiParent at
        ' run time.
        CType(MdiParent, Object).formbirth(frm, CallForm)
        ' The AddNew birth event is raised before any field is written; the detail row and the
        ' header are then filled through the form's own CurrencyManagers.
        frm.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.Birth, CaltaVik.Enums.NavigatorButtons.AddNew))
        Dim detailcm As CurrencyManager
        detailcm = frm.DetailCM
        detailcm.AddNew()
        detailcm.Current("insinvdet_Price") = price
        ' With Amount 1 the sum equals the unit price, so a gross price of 15000 gives Price 15000
        ' and SumPrice 15000.
        detailcm.Current("insinvdet_Amount") = 1
        detailcm.Current("insinvdet_Name") = detail_string
        detailcm.Current("insinvdet_SumPrice") = price
        detailcm.Current("insinvdet_Constant") = ""
        detailcm.Current("insinvdet_ins_UniId") = 0
        ' Commits the detail row before the header is filled.
        detailcm.EndCurrentEdit()
        detailcm = Nothing
        Dim parentcm As CurrencyManager
        parentcm = frm.ParentTableCM
        With parentcm
            .Current("insinv_Name") = res.ClientName
            .Current("insinv_Postcode") = res.ClientPostCode
            .Current("insinv_City") = res.ClientCity
            .Current("insinv_Address") = res.ClientAddress
            .Current("insinv_country_UniId") = res.ClientCountryUniId
            .Current("insinv_FulfilmentDateFrom") = res.ResDateFrom
            .Current("insinv_FulfilmentDateTo") = res.ResDateTo
            ' This empty comment is overwritten by the later assignment, which ends as two lines:
            ' the reservation number first, then the position number.
            .Current("insinv_Comment") = ""
            .Current("insinv_Number") = ""
            .Current("insinv_Price") = price
            .Current("insinv_curr_UniId") = res.CurrencyUniId
            .Current("insinv_Comment") = "Foglalásszám: " + res.ResNumber
            .Current("insinv_Comment") += Environment.NewLine + "Pozíciószám: " + res.PositionNumber
            .Current("insinv_payment_UniId") = CaltaVik.Enums.PaymentMode.GenerateAuto
            .Current("insinv_res_TechId") = res.ResTechId
            ' Refresh pushes the new header values to the controls bound to this manager before
            ' the final event is raised.
            .Refresh()
        End With
        parentcm = Nothing
        ' GenerateCancellation is raised last, after the detail row and every header field are in
        ' place.
        frm.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.Birth, CaltaVik.Enums.NavigatorButtons.GenerateCancellation))
    End Sub
#End Region

#Region " Exceptions "
    ''' <summary>
    ''' Thrown without a message, so callers can only tell this case apart by its type.
    ''' </summary>
    Public Class NoCancellationOnReservationException
        Inherits Exception
        Public Sub New()
        End Sub
    End Class
#End Region

End Class
