' Stands in for the central reservation web service: the operations that CaltaVik.MiteniaComm calls, answered
' from the service's data file (a DataSet written with its schema, see MiteniaData.xml):
'   Login              the logins of the centres, as the texts typed on the centre screen
'   istProgramService  the programmes' services with their price periods, in the columns of
'                      ReservationDS.istProgramService, plus the programme (prog_UniId) and its tour
'                      operator (trag_UniId) that the answers leave out
'   istAccomCont       accommodation contingents, one row a room type and night (Amount rooms, Booked taken)
'   isvTransportCont   transport contingents by departure, in the columns of ReservationDS.isvTransportCont
'   Center             center_TransDayDiff: how many days before and after the stay a departure may fall
'   SentReservation    each reservation taken, as its XML was sent, with the number the service gave it
Imports System.Globalization
Imports System.Security.Cryptography

Public Class Service
    Private ReadOnly Data As New DataSet()
    Private ReadOnly StateFile As String

    Public Sub New(ByVal StateFile As String)
        Me.StateFile = StateFile
        Data.ReadXml(StateFile, XmlReadMode.ReadSchema)
    End Sub

    ''' <summary>
    ''' The centre screen keeps the login and the password as SHA-1 hashes of their UTF-16 text; they are compared
    ''' with the hashes of the data file's texts.
    ''' </summary>
    Public Function ClientLogin(ByVal machine_id As String, ByVal login As Byte(), ByVal password As Byte(), ByVal miteniaCenterId As Integer) As Boolean
        For Each row As DataRow In Data.Tables("Login").Rows
            If Hash(row("login_Login")).SequenceEqual(If(login, {})) AndAlso Hash(row("login_Password")).SequenceEqual(If(password, {})) Then Return True
        Next
        Return False
    End Function

    Public Function Logout() As String
        Return "Kijelentkezés a Mitenia szolgáltatásból megtörtént."
    End Function

    ''' <summary>
    ''' The price rows of the tour operator's programme for the dates. DateFilterType 0: the price period
    ''' overlaps the dates; 1: it holds the first day; 2: it holds both days. ServiceFilterType 2 and 4 (only
    ''' transport) keep the services with a transport group; the others keep all. accomcont_Free is the fewest
    ''' free rooms of the room type over the nights of the dates.
    ''' </summary>
    Public Function GetServices(ByVal trag_UniId As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal Program_UniId As Integer, ByVal ServiceFilterType As Short, ByVal DateFilterType As Short) As DataSet
        Dim filter = "trag_UniId = " & trag_UniId & " AND prog_UniId = " & Program_UniId
        Select Case DateFilterType
            Case 1 : filter &= " AND servprice_DateFrom <= " & Literal(DateFrom) & " AND servprice_DateTo >= " & Literal(DateFrom)
            Case 2 : filter &= " AND servprice_DateFrom <= " & Literal(DateFrom) & " AND servprice_DateTo >= " & Literal(DateTo)
            Case Else : filter &= " AND servprice_DateFrom <= " & Literal(DateTo) & " AND servprice_DateTo >= " & Literal(DateFrom)
        End Select
        If ServiceFilterType = 2 OrElse ServiceFilterType = 4 Then filter &= " AND progserv_transgroup_UniId > 0"
        Dim services = Answer(Data.Tables("istProgramService"), filter)
        For Each row As DataRow In services.Rows
            If row("accomroomtype_DateHandler") Then row("accomcont_Free") = FreeRooms(row("accomroomtype_UniId"), DateFrom, DateTo).ToString()
        Next
        services.Columns.Remove("prog_UniId")
        services.Columns.Remove("trag_UniId")
        Return Wrap(services)
    End Function

    ''' <summary>The contingent nights of the room type from DateFrom up to but not including DateTo, with their free rooms.</summary>
    Public Function GetAccomCont(ByVal trag_UniId As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal accomroomtype_UniId As Integer) As DataSet
        Dim table As New DataTable("istAccomCont")
        For Each column In {"accomcont_UniId", "accomcont_Date", "accomcont_Deleted", "accomcont_IsRequest", "accomcont_IsCont", "accomcont_Free", "accomcont_DateGuarantee", "accomcont_Guarantee"}
            table.Columns.Add(column, If(column = "accomcont_Free", GetType(Integer), Data.Tables("istAccomCont").Columns(column).DataType))
        Next
        If Offers(trag_UniId, "accomroomtype_UniId = " & accomroomtype_UniId) Then
            For Each row In Nights(accomroomtype_UniId, DateFrom, DateTo)
                Dim night = table.Rows.Add()
                For Each column As DataColumn In table.Columns
                    night(column) = If(column.ColumnName = "accomcont_Free", row("accomcont_Amount") - row("accomcont_Booked"), row(column.ColumnName))
                Next
            Next
        End If
        Return Wrap(table)
    End Function

    ''' <summary>
    ''' The departures of each turn that has a transport service, from the transport groups that the caller
    ''' gives for the turn (a comma-separated list a turn), as the reservation screen selects them itself
    ''' without the service: outward from TransDayDiff days before the turn up to its first day, and for the
    ''' last turn also homeward from its last day up to TransDayDiff days later; with OnlyTransport, any
    ''' departure from TransDayDiff days before the turn up to TransDayDiff days after it.
    ''' </summary>
    Public Function GetTransportStages(ByVal trag_UniId As Integer, ByVal TurnTransGroupId As String(), ByVal OnlyTransport As Boolean, ByVal ReservationDS As DataSet) As DataSet
        Dim stages = Data.Tables("isvTransportCont").Clone()
        Dim errors = ErrorTable()
        Dim days As Integer = Data.Tables("Center").Rows(0)("center_TransDayDiff")
        Dim turns = ReservationDS.Tables("istReservationTurn").Select("", "", DataViewRowState.CurrentRows)
        For i = 0 To turns.Length - 1
            If ReservationDS.Tables("istReservationDetail").Select("resdet_transgroup_UniId > 0 AND resdet_resturn_UniId = " & turns(i)("resturn_UniId")).Length = 0 Then Continue For
            If TurnTransGroupId Is Nothing OrElse i >= TurnTransGroupId.Length OrElse String.IsNullOrEmpty(TurnTransGroupId(i)) Then
                errors.Rows.Add("A(z) " & (i + 1) & ". turnus közlekedési csoportja hiányzik.")
                Continue For
            End If
            Dim first As Date = CDate(turns(i)("resturn_DateFrom")).Date, last As Date = CDate(turns(i)("resturn_DateTo")).Date
            Dim window As String
            If OnlyTransport Then
                window = Between(first.AddDays(-days), last.AddDays(days))
            ElseIf i = turns.Length - 1 Then
                window = "(" & Between(first.AddDays(-days), first) & " OR " & Between(last, last.AddDays(days)) & ")"
            Else
                window = Between(first.AddDays(-days), first)
            End If
            For Each group In TurnTransGroupId(i).Split(","c).Select(Function(g) CInt(g))
                If Not Offers(trag_UniId, "progserv_transgroup_UniId = " & group) Then Continue For
                For Each row As DataRow In Data.Tables("isvTransportCont").Select("transgroup_UniId = " & group & " AND " & window)
                    If stages.Select("transcont_UniId = " & row("transcont_UniId") & " AND transstage_UniId = " & row("transstage_UniId")).Length = 0 Then stages.ImportRow(row)
                Next
            Next
        Next
        Dim answer = Wrap(stages)
        answer.Tables.Add(errors)
        Return answer
    End Function

    ''' <summary>
    ''' Takes a reservation (a DataSet's XML, as ReservationXML writes it): the contingent rows of its details
    ''' book rooms (resdetcont_accomcont_UniId, resdetcont_Amount) and seats (resdetcont_transcont_UniId,
    ''' resdetcont_transstage_UniId, resdetcont_HeadCount); rows in the Deleted row state give theirs back. When
    ''' every night and departure has room, the service keeps the reservation under a number of its own and
    ''' answers its istReservation rows (res_UniId, with that number in res_Number) and an empty Error table;
    ''' otherwise only the Error table, with one row a shortfall, and nothing is taken.
    ''' </summary>
    Public Function ReservationSending(ByVal trag_UniId As Integer, ByVal ReservationXML As String) As DataSet
        Dim reservation As New DataSet()
        reservation.ReadXml(New StringReader(ReservationXML))
        Dim errors = ErrorTable()
        Dim bookings As New List(Of Action)
        If reservation.Tables.Contains("istReservationDetailCont") Then
            For Each cont As DataRow In reservation.Tables("istReservationDetailCont").Rows
                Dim sign = If(Number(cont, "resdetcont_RowState") = DataRowState.Deleted, -1, 1)
                If Number(cont, "resdetcont_accomcont_UniId") > 0 Then
                    Dim night = Data.Tables("istAccomCont").Select("accomcont_UniId = " & Number(cont, "resdetcont_accomcont_UniId")).FirstOrDefault()
                    Dim rooms = sign * Number(cont, "resdetcont_Amount")
                    If night Is Nothing OrElse night("accomcont_Amount") - night("accomcont_Booked") < rooms Then
                        errors.Rows.Add("Nincs elég szabad szoba: kontingens " & Number(cont, "resdetcont_accomcont_UniId") & ".")
                    Else
                        bookings.Add(Sub() night("accomcont_Booked") += rooms)
                    End If
                End If
                If Number(cont, "resdetcont_transcont_UniId") > 0 Then
                    Dim stage = Data.Tables("isvTransportCont").Select("transcont_UniId = " & Number(cont, "resdetcont_transcont_UniId") & " AND transstage_UniId = " & Number(cont, "resdetcont_transstage_UniId")).FirstOrDefault()
                    Dim seats = sign * Number(cont, "resdetcont_HeadCount")
                    If stage Is Nothing OrElse stage("transcont_Free") < seats Then
                        errors.Rows.Add("Nincs elég szabad hely: járat " & Number(cont, "resdetcont_transcont_UniId") & ".")
                    Else
                        bookings.Add(Sub()
                                         stage("transcont_Free") -= seats
                                         stage("transheadcount_Booked") += seats
                                     End Sub)
                    End If
                End If
            Next
        End If
        Dim answer As New DataSet("ReservationSending")
        answer.Tables.Add(errors)
        If errors.Rows.Count > 0 Then Return answer

        bookings.ForEach(Sub(book) book())
        Dim sent = Data.Tables("SentReservation")
        Dim resNumber = "M" & (sent.Rows.Count + 1).ToString("000000")
        sent.Rows.Add(resNumber, trag_UniId, Now, ReservationXML)
        Data.WriteXml(StateFile, XmlWriteMode.WriteSchema)

        Dim taken = answer.Tables.Add("istReservation")
        taken.Columns.Add("res_UniId", GetType(Integer))
        taken.Columns.Add("res_Number", GetType(String))
        If reservation.Tables.Contains("istReservation") Then
            For Each row As DataRow In reservation.Tables("istReservation").Rows
                taken.Rows.Add(Number(row, "res_UniId"), resNumber)
            Next
        End If
        Return answer
    End Function

#Region " Helpers "

    Private Shared Function Hash(ByVal value As String) As Byte()
        Return SHA1.HashData(Text.Encoding.Unicode.GetBytes(value))
    End Function

    Private Shared Function Literal(ByVal day As Date) As String
        Return "#" & day.Date.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
    End Function

    ''' <summary>Departures (Indulas) on the days from first to last, both included.</summary>
    Private Shared Function Between(ByVal first As Date, ByVal last As Date) As String
        Return "(Indulas >= " & Literal(first) & " AND Indulas < " & Literal(last.AddDays(1)) & ")"
    End Function

    ''' <summary>Whether one of the tour operator's programmes has a service that fits the filter.</summary>
    Private Function Offers(ByVal trag_UniId As Integer, ByVal filter As String) As Boolean
        Return Data.Tables("istProgramService").Select("trag_UniId = " & trag_UniId & " AND " & filter).Length > 0
    End Function

    Private Function Nights(ByVal accomroomtype_UniId As Integer, ByVal DateFrom As Date, ByVal DateTo As Date) As DataRow()
        Return Data.Tables("istAccomCont").Select("accomcont_SysActive = true AND accomcont_accomroomtype_UniId = " & accomroomtype_UniId &
                                                  " AND accomcont_Date >= " & Literal(DateFrom) & " AND accomcont_Date < " & Literal(DateTo), "accomcont_Date")
    End Function

    Private Function FreeRooms(ByVal accomroomtype_UniId As Integer, ByVal DateFrom As Date, ByVal DateTo As Date) As Integer
        Dim rows = Nights(accomroomtype_UniId, DateFrom, DateTo)
        Return If(rows.Length = 0, 0, rows.Min(Function(r) CInt(r("accomcont_Amount") - r("accomcont_Booked"))))
    End Function

    ''' <summary>A value of the sent XML, whose columns may come as text; missing or empty is 0.</summary>
    Private Shared Function Number(ByVal row As DataRow, ByVal column As String) As Integer
        If Not row.Table.Columns.Contains(column) OrElse IsDBNull(row(column)) OrElse CStr(row(column)) = "" Then Return 0
        Return CInt(row(column))
    End Function

    Private Shared Function Answer(ByVal table As DataTable, ByVal filter As String) As DataTable
        Answer = table.Clone()
        For Each row In table.Select(filter)
            Answer.ImportRow(row)
        Next
    End Function

    Private Shared Function ErrorTable() As DataTable
        ErrorTable = New DataTable("Error")
        ErrorTable.Columns.Add("Message", GetType(String))
    End Function

    Private Shared Function Wrap(ByVal table As DataTable) As DataSet
        Wrap = New DataSet("MiteniaDS")
        Wrap.Tables.Add(table)
    End Function

#End Region
End Class
