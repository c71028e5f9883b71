Imports Xunit

Namespace Global.CaltaVik.Tests

    ''' <summary>
    ''' The contact grid as the payment prompt and the insurance screens use it: a client's contacts
    ''' are loaded by table and id, and read back by kind.
    ''' </summary>
    <Collection("Globals")>
    Public Class AvailGridTests
        Implements IDisposable

        ''' <summary>
        ''' Each test instance gets its own SqlStandIn, which Dispose releases, so the rows inserted
        ''' here last only as long as this test.
        ''' </summary>
        Private ReadOnly Sql As New BRADENO.SqlStandIn()

        Public Sub New()
            ' Globals.ConnectionString is shared state, which is why the class sits in the
            ' "Globals" collection. The grid reads its rows through it.
            Globals.ConnectionString = Sql.ConnectionString
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sql.Dispose()
        End Sub

        <Fact>
        Public Sub ContactsOfARecordAreReadByKind()
            ' The values must follow @p0 to @p13 in column order. AvailType 0 rows carry address
            ' fields, 1 a phone and 2 an internet address. The four flags at the end pick the kind
            ' each row is read back as.
            Const Insert As String = "INSERT INTO objAvail (avail_AvailType, avail_ForeignTable, avail_ForeignId, avail_PostCode, avail_City, avail_Address, avail_Country, avail_Prefix, avail_Number, avail_Internet, avail_Invoice, avail_Work, avail_Mobile, avail_Mail) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13)"
            Sql.Execute(Insert, 0, "istClient", 7, "1051", "Budapest", "Nádor utca 1.", 1, "", "", "", True, False, False, False)
            Sql.Execute(Insert, 0, "istClient", 7, "6720", "Szeged", "Kárász utca 2.", 1, "", "", "", False, True, False, False)
            Sql.Execute(Insert, 1, "istClient", 7, "", "", "", 0, "+36 30", "1234567", "", False, False, True, False)
            Sql.Execute(Insert, 2, "istClient", 7, "", "", "", 0, "", "", "iroda@example.hu", False, False, False, True)
            ' This row belongs to client 8, so a grid loaded for ForeignId 7 must not see it.
            Sql.Execute(Insert, 0, "istClient", 8, "9021", "Győr", "Baross út 3.", 1, "", "", "", True, False, False, False)

            Dim Grid As New CaltaVik.AvailGrid()
            Grid.ForeignTable = "istClient"
            Grid.ForeignId = 7
            ' LoadData reads only the rows whose table and id match ForeignTable and ForeignId.
            Grid.LoadData()

            Assert.Equal("Budapest", Grid.GetAddress(CaltaVik.Avail.AddressType.Countryagent).City)
            Assert.Equal("Kárász utca 2.", Grid.GetAddress(CaltaVik.Avail.AddressType.Szekhely).Address)
            ' No row was seeded for this kind. GetAddress then returns an empty address, while
            ' GetAllAddress returns Nothing, as the next line checks.
            Assert.Equal("", Grid.GetAddress(CaltaVik.Avail.AddressType.Home).City)
            Assert.Null(Grid.GetAllAddress(CaltaVik.Avail.AddressType.Post))
            Assert.Equal("1234567", Grid.GetPhone(CaltaVik.Avail.PhoneType.MOBIL).Number)
            Assert.Equal("iroda@example.hu", Grid.GetInternet(CaltaVik.Avail.InternetType.Email).Address)
        End Sub

    End Class

End Namespace
