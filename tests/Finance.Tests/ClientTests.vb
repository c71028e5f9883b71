Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Partners, customers and suppliers (Nyilvántartás menu) in the started program.</summary>
    <Collection("Globals")>
    Public Class ClientTests
        Implements IDisposable

        ''' <summary>
        ''' Each test gets its own program, which Dispose ends.
        ''' </summary>
        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub PartnerCustomerAndSupplierAreMadeAndChanged()
            ' All three kinds run in one program, each on its own screen.
            For Each Kind As CaltaVik.Enums.ClientType In New CaltaVik.Enums.ClientType() {CaltaVik.Enums.ClientType.Partner, CaltaVik.Enums.ClientType.Customer, CaltaVik.Enums.ClientType.Supplier}
                Dim Screen As Finance.daldelorClient = P.Open(New Finance.daldelorClient(Kind))
                FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
                ' The kind is put in the name so that each kind's row can be told apart.
                FinanceProgram.Member(Screen, "c_client_Name").Text = "Ügyfél " & Kind.ToString
                ' A partner is a customer or a supplier or both: the user ticks one.
                If Not FinanceProgram.Member(Screen, "client_Supplier").Checked Then FinanceProgram.Member(Screen, "client_Client").Checked = True
                FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
                ' Exactly one active row has the new name.
                Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istClient WHERE client_SysActive = 1 AND client_Name = N'Ügyfél " & Kind.ToString & "'")))

                FinanceProgram.Press(Screen, NavigatorButtons.ModifyBTN)
                FinanceProgram.Member(Screen, "c_client_Name").Text = "Új " & Kind.ToString
                FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
                ' After the change, exactly one active row has the new name.
                Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istClient WHERE client_SysActive = 1 AND client_Name = N'Új " & Kind.ToString & "'")))
            Next
        End Sub

        <Fact>
        Public Sub PartnerIsFoundByName()
            Dim Screen As Finance.daldelorClient = P.Open(New Finance.daldelorClient(CaltaVik.Enums.ClientType.Partner))
            For Each Name As String In New String() {"Kovács Kft.", "Nagy Bt."}
                FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
                FinanceProgram.Member(Screen, "c_client_Name").Text = Name
                FinanceProgram.Member(Screen, "client_Client").Checked = True
                FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Next
            ' Search mode makes the name field take a search pattern instead of a value.
            FinanceProgram.Press(Screen, NavigatorButtons.SearchBTN)
            FinanceProgram.Member(Screen, "c_client_Name").Text = "Kovács"
            FinanceProgram.Press(Screen, NavigatorButtons.SeekBTN)

            ' "Kovács" matches only "Kovács Kft.", so one row is found.
            Assert.Equal(1, Screen.SearchResult.Rows.Count)
            ' The found row becomes the current row of the screen.
            Assert.Equal("Kovács Kft.", CStr(Screen.ParentTableCM.Current("client_Name")))
        End Sub

        ''' <summary>A travel agency pasted into an existing partner stays on it, so its commission bands open.</summary>
        <Fact>
        Public Sub AgencyPastedIntoAPartnerIsKept()
            ' The agency is active, an organizer and not a reseller, so it matches the list filter
            ' used below.
            P.Scalar("INSERT INTO istTravelAgency (trag_Name, trag_Country_UniId, trag_Active, trag_Organizer, trag_Reseller) VALUES (N'Kék Utazási Iroda', 1, 1, 1, 0)")
            Dim Screen As Finance.daldelorClient = P.Open(New Finance.daldelorClient(CaltaVik.Enums.ClientType.Partner))
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_client_Name").Text = "Kék"
            FinanceProgram.Member(Screen, "client_Client").Checked = True
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)

            FinanceProgram.Press(Screen, NavigatorButtons.ModifyBTN)
            ' As the organizer item of the agency button opens the list; the user hands its row back.
            Dim Agencies As New Finance.daldelorTravelAgency("trag_Active=1 AND trag_Organizer=1", CaltaVik.Enums.FormTypes.ftForeground)
            ' The partner screen is passed as the parent, so the list hands its chosen row back to
            ' it.
            P.Main.FormBirth(Agencies, Screen)
            Application.DoEvents()
            ' Closing by the Insert button hands back the current row, which is the only agency.
            Agencies.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Close, NavigatorButtons.InsertBTN))
            Application.DoEvents()
            FinanceProgram.Member(Screen, "client_OrganizerAgent").Checked = True
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)

            ' The partner is now found under the agency's full name instead of "Kék". Its agency
            ' id must be the newest agency's id.
            Assert.Equal(CInt(P.Scalar("SELECT MAX(trag_UniId) FROM istTravelAgency")), CInt(P.Scalar("SELECT client_trag_UniId FROM istClient WHERE client_SysActive = 1 AND client_Name = N'Kék Utazási Iroda'")))
            ' The commission band button is only expected to be enabled once an agency is kept on
            ' the partner.
            Assert.True(CType(FinanceProgram.Member(Screen, "BrokerageZoneBTN"), Button).Enabled)
        End Sub

    End Class

End Namespace
