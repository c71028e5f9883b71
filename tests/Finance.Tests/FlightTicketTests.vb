Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Flight tickets (Foglalás ▸ Repülőjegyek) in the started program.</summary>
    <Collection("Globals")>
    Public Class FlightTicketTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub SeededTicketShowsInItsList()
            P.Scalar("INSERT INTO istFlightTicket (ft_Type, ft_Number, ft_PassangerName, ft_Route, ft_qualara_UniId, ft_curr_UniId, ft_inv_UniId, ft_office_TechId, ft_Price, ft_TAX, ft_MakeOutDate, ft_ExchangeNumber) VALUES ('N', N'1234567890', N'KOVACS/JANOS', N'BUD-LHR', 1, 1, 0, 1, 100, 20, GETDATE(), N'')")
            Dim Screen As Finance.daldelorFlightTicket = P.Open(New Finance.daldelorFlightTicket(CaltaVik.Enums.SupportedQUALARA.Galileo))

            Dim View As DataView = Screen.ParentView
            Assert.Equal(1, View.Count)
            Assert.Equal("1234567890", CStr(View(0)("ft_Number")))
            Assert.Empty(P.Shown)
        End Sub

    End Class

End Namespace
