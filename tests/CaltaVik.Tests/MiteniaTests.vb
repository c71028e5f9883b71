Imports System.IO
Imports System.Linq
Imports System.Net.Sockets
Imports Xunit

Namespace Global.CaltaVik.Tests

    ''' <summary>
    ''' The reservation fetch's calls to the central reservation web service through MiteniaComm, against the
    ''' service's stand-in (stubs/Mitenia) started on a free port of this machine, the centre pointed at it the
    ''' way the centre screen stores it.
    ''' </summary>
    <Collection("Globals")>
    Public Class MiteniaTests
        Implements IDisposable

        ''' <summary>
        ''' The database that Globals.ConnectionString is pointed at in the constructor; the centre
        ''' settings are written into it, and Dispose releases it.
        ''' </summary>
        Private ReadOnly Sql As New BRADENO.SqlStandIn()
        ''' <summary>
        ''' The one port number used for three things: the service's start argument, the readiness
        ''' probe and the address stored in the centre row.
        ''' </summary>
        Private ReadOnly Port As Integer = BRADENO.SqlStandIn.FreePort()
        ''' <summary>
        ''' A unique temp path for each test instance, given to the service as its state file. The
        ''' test reads it back as XML and Dispose deletes it.
        ''' </summary>
        Private ReadOnly StateFile As String = Path.Combine(Path.GetTempPath(), "mitenia-tests-" & Guid.NewGuid.ToString("N") & ".xml")
        Private ReadOnly Service As Process

        ''' <summary>
        ''' The steps run in this order: point the connection, find the solution root, start the
        ''' service, wait for its port, then write the centre row that MiteniaComm uses.
        ''' </summary>
        Public Sub New()
            Globals.ConnectionString = Sql.ConnectionString
            Dim root As String = AppDomain.CurrentDomain.BaseDirectory
            ' Walks up parent directories from the test output until it reaches the one holding
            ' BRADENO.sln, so the stub's build output can be found from there.
            Do Until File.Exists(Path.Combine(root, "BRADENO.sln"))
                root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
            Loop
            ' The arguments are the quoted DLL path, the port and the quoted state file path. The
            ' quotes keep paths with spaces as single arguments.
            Dim info As New ProcessStartInfo("dotnet", """" & Path.Combine(root, "stubs", "Mitenia", "bin", "Debug", "Mitenia.dll") & """ " & Port & " """ & StateFile & """")
            info.UseShellExecute = False
            Service = Process.Start(info)
            ' Probes every 200 ms for up to 30 seconds.
            Dim until As Date = Now.AddSeconds(30)
            Do
                Try
                    ' A connection that succeeds means the service is listening. The empty Using
                    ' block closes it at once.
                    Using c As New TcpClient("127.0.0.1", Port)
                    End Using
                    Exit Do
                Catch ex As SocketException When Now < until AndAlso Not Service.HasExited
                    Threading.Thread.Sleep(200)
                End Try
            Loop
            ' With no WHERE clause this updates every istCenter row. The address is the local port
            ' with a trailing slash, and the password hash set here is the one the first Login is
            ' expected to refuse.
            Sql.Execute("UPDATE istCenter SET center_NUraIP = @p0, center_NALogin = @p1, center_NAPassword = @p2",
                        "http://127.0.0.1:" & Port & "/", GetDolphyHash("minta"), GetDolphyHash("rossz"))
        End Sub

        ''' <summary>
        ''' Kills the service if it is still running and waits up to 5 seconds for it to exit,
        ''' before the state file is deleted.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            If Not Service.HasExited Then Service.Kill()
            Service.WaitForExit(5000)
            File.Delete(StateFile)
            Sql.Dispose()
        End Sub

        <Fact>
        Public Sub FetchLogsInOffersServicesWithContingentsAndSendsAReservation()
            ' Login fails with the password from the constructor. After the update, a new
            ' MiteniaComm logs in.
            Assert.False(New MiteniaComm().Login())
            Sql.Execute("UPDATE istCenter SET center_NAPassword = @p0", GetDolphyHash("mitenia"))
            Dim comm As New MiteniaComm()
            Assert.True(comm.Login())

            ' Programme 1 of tour operator 1 for 3-10 July 2027: the July room price, the extra bed and the bus,
            ' not the June room price.
            Dim services As DataTable = comm.GetServices(New Hashtable From {{"trag_UniId", 1}, {"DateFrom", #7/3/2027#}, {"DateTo", #7/10/2027#},
                {"program_UniId", 1}, {"ServiceFilterType", CByte(1)}, {"DateFilterType", CByte(0)}}).Tables("istProgramService")
            ' Select with an empty filter and a sort orders the rows by servprice_UniId, so
            ' exactly 102, 103 and 104 must come back in that order.
            Assert.Equal({102, 103, 104}, services.Select("", "servprice_UniId").Select(Function(r) CInt(r("servprice_UniId"))))
            Dim room As DataRow = services.Select("servprice_UniId = 102")(0)
            Dim bus As DataRow = services.Select("servprice_UniId = 104")(0)
            ' Five rooms are free before booking. After two are booked, the final check expects 3.
            Assert.Equal("5", room("accomcont_Free"))

            Dim nights As DataTable = comm.GetAccomCont(New Hashtable From {{"trag_UniId", 1}, {"DateFrom", #7/3/2027#}, {"DateTo", #7/10/2027#},
                {"accomroomtype_UniId", room("accomroomtype_UniId")}}).Tables("istAccomCont")
            ' 3 July to 10 July is seven nights, so there is one contingent row per night.
            Assert.Equal(7, nights.Rows.Count)

            ' A minimal ReservationDS: one turn with its dates and one detail row carrying the
            ' bus's transport group.
            Dim booking As New DataSet("ReservationDS")
            booking.Tables.Add("istReservationTurn").Columns.Add("resturn_UniId", GetType(Integer))
            booking.Tables(0).Columns.Add("resturn_DateFrom", GetType(Date))
            booking.Tables(0).Columns.Add("resturn_DateTo", GetType(Date))
            booking.Tables(0).Rows.Add(1, #7/3/2027#, #7/10/2027#)
            booking.Tables.Add("istReservationDetail").Columns.Add("resdet_resturn_UniId", GetType(Integer))
            booking.Tables(1).Columns.Add("resdet_transgroup_UniId", GetType(Integer))
            booking.Tables(1).Rows.Add(1, bus("progserv_transgroup_UniId"))
            Dim stages As DataSet = comm.GetTransportStages(New Hashtable From {{"trag_UniId", 1}, {"TurnTransGroupId", New String() {CStr(bus("progserv_transgroup_UniId"))}},
                {"OnlyTransport", False}, {"ReservationDS", booking}})
            Assert.Equal(0, stages.Tables("Error").Rows.Count)
            ' The stage whose Indulas is before 4 July is taken as the outward leg.
            Dim outward As DataRow = stages.Tables("isvTransportCont").Select("Indulas < #7/4/2027#")(0)

            ' Two rooms each night and two seats on the outward bus.
            Dim reservation As New DataSet("ReservationXML")
            reservation.Tables.Add("istReservation").Columns.Add("res_UniId", GetType(Integer))
            reservation.Tables(0).Rows.Add(7)
            Dim conts As DataTable = reservation.Tables.Add("istReservationDetailCont")
            For Each column As String In {"resdetcont_accomcont_UniId", "resdetcont_Amount", "resdetcont_transcont_UniId", "resdetcont_transstage_UniId", "resdetcont_HeadCount"}
                conts.Columns.Add(column, GetType(Integer))
            Next
            For Each night As DataRow In nights.Rows
                ' Two rooms on each night's contingent. The transport columns stay 0.
                conts.Rows.Add(night("accomcont_UniId"), 2, 0, 0, 0)
            Next
            ' One transport row for two people on the outward stage, with the accommodation
            ' columns left at 0.
            conts.Rows.Add(0, 0, outward("transcont_UniId"), outward("transstage_UniId"), 2)
            Dim answer As DataSet = comm.ReservationSending(New Hashtable From {{"trag_UniId", 1}, {"ResevationXML", reservation.GetXml()}})
            Assert.Equal(0, answer.Tables("Error").Rows.Count)
            ' The res_Number that the service returns for reservation 7 is the key used to find
            ' the sent reservation in the state file.
            Dim number As String = CStr(answer.Tables("istReservation").Select("res_UniId = 7")(0)("res_Number"))

            ' The service holds the reservation and the rooms and seats it took.
            Dim held As New DataSet()
            ' The service's state file is read back after the sending, so it reflects the booking.
            held.ReadXml(StateFile)
            Assert.Contains("<res_UniId>7</res_UniId>", CStr(held.Tables("SentReservation").Select("sent_Number = '" & number & "'")(0)("sent_Xml")))
            ' Fetched again from the service: 5 free minus 2 booked leaves 3 on each night.
            Assert.All(comm.GetAccomCont(New Hashtable From {{"trag_UniId", 1}, {"DateFrom", #7/3/2027#}, {"DateTo", #7/10/2027#},
                {"accomroomtype_UniId", room("accomroomtype_UniId")}}).Tables("istAccomCont").Rows.Cast(Of DataRow),
                Sub(night) Assert.Equal(3, CInt(night("accomcont_Free"))))
            ' 38 is the seat count expected after the two outward seats are taken.
            Assert.Equal(38, CInt(held.Tables("isvTransportCont").Select("transcont_UniId = " & outward("transcont_UniId").ToString)(0)("transcont_Free")))
        End Sub

    End Class

End Namespace
