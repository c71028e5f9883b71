Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Commission bands of a partner, a passenger's profiles, receipts of each register kind.</summary>
    <Collection("Globals")>
    Public Class PartnerBandTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub PartnerOfATravelAgencyGetsTwoCommissionBands()
            ' The agency is inserted straight into the table, and its id is read back as the
            ' largest trag_UniId. That holds only while no other agency is added between the two
            ' statements.
            P.Scalar("INSERT INTO istTravelAgency (trag_Name, trag_Country_UniId) VALUES (N'Kék Utazási Iroda', 1)")
            Dim Agency As Integer = CInt(P.Scalar("SELECT MAX(trag_UniId) FROM istTravelAgency"))
            ' Two band names are added so that the band screen's name box has entries to pick at
            ' indexes 1 and 2 in the loop below. The count at the end also demands a name id above
            ' 0.
            P.Scalar("EXEC istBrokerageZoneNameSP_Insert @brokzonename_SysActive = 1, @brokzonename_Name = N'Alap'")
            P.Scalar("EXEC istBrokerageZoneNameSP_Insert @brokzonename_SysActive = 1, @brokzonename_Name = N'Kiemelt'")
            Dim Screen As Finance.daldelorClient = P.Open(New Finance.daldelorClient(CaltaVik.Enums.ClientType.Partner))
            ' AddNewBTN puts the screen into a new record, so the fields set next belong to the
            ' partner being made.
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            ' As pasting the travel agency in links it: a reseller agent and customer.
            Screen.ParentTableCM.Current("client_trag_UniId") = Agency
            For Each Box As String In New String() {"client_Client", "client_Reseller", "client_ResellerAgent"}
                Screen.ParentTableCM.Current(Box) = True
            Next
            ' Refresh pushes the row values set above out to the bound controls before the name is
            ' typed and the record saved. Without it, the controls would still hold the blank new
            ' record's values when the save reads them.
            Screen.ParentTableCM.Refresh()
            FinanceProgram.Member(Screen, "c_client_Name").Text = "Kék Utazási Iroda"
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            ' The partner is found by its agency link among the active clients. This proves that
            ' the link set on the row reached the database, and it yields the TechId that the
            ' bands must point at.
            Dim Client As Integer = CInt(P.Scalar("SELECT client_TechId FROM istClient WHERE client_SysActive = 1 AND client_trag_UniId = " & Agency))

            ' Click_ first selects the tab page that holds the button, because PerformClick does
            ' nothing on a button that cannot be selected.
            Click_(Screen, "BrokerageZoneBTN")
            Dim Bands As Finance.daldelorBrokerageZone = P.Child(Of Finance.daldelorBrokerageZone)()
            ' Each pass adds one band: index 1 with commission 5, and index 2 with commission 10
            ' (5D * Index).
            For Each Index As Integer In New Integer() {1, 2}
                FinanceProgram.Press(Bands, NavigatorButtons.AddNewBTN)
                FinanceProgram.Member(Bands, "n_brokzone_brokzonename_UniId").SelectedIndex = Index
                FinanceProgram.Member(Bands, "brokzone_comission").Value = 5D * Index
                FinanceProgram.Press(Bands, NavigatorButtons.SaveBTN)
            Next
            ' Both bands must be active, carry a name id above 0 and belong to this partner. The
            ' band screen's own binding must list the same two.
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istBrokerageZone WHERE brokzone_SysActive = 1 AND brokzone_brokzonename_UniId > 0 AND brokzone_client_TechId = " & Client)))
            Assert.Equal(2, Bands.ParentTableCM.Count)
        End Sub

        <Fact>
        Public Sub PassengerWithTwoProfilesListsItsBookings()
            ' Two profile types are made through the insert procedure, so that the profile type
            ' box has entries at indexes 1 and 2.
            P.Scalar("EXEC istProfileTypeSP_Insert @profiletype_SysActive = 1, @profiletype_Name = N'Diák', @profiletype_Discount = 1")
            P.Scalar("EXEC istProfileTypeSP_Insert @profiletype_SysActive = 1, @profiletype_Name = N'Nyugdíjas', @profiletype_Discount = 1")
            Dim Screen As Finance.daldelorPassenger = P.Open(New Finance.daldelorPassenger())
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_pass_LastName").Text = "Szabó"
            FinanceProgram.Member(Screen, "c_pass_FirstName").Text = "Anna"
            ' Each pass adds one profile, picks a type by index and saves the profile before the
            ' next one is added.
            For Each Index As Integer In New Integer() {1, 2}
                Click_(Screen, "AddNewProfileBTN")
                Dim Kind As ComboBox = FinanceProgram.Member(Screen, "prof_profiletype_UniId")
                Kind.SelectedIndex = Index
                ' WriteValue pushes the selected value into the bound row at once, instead of
                ' waiting for the box to lose focus as it would for a user.
                Kind.DataBindings("SelectedValue").WriteValue()
                Click_(Screen, "SaveProfileBTN")
            Next
            ' The passenger is saved after both profiles, so the count below checks that the
            ' profiles were stored together with the passenger.
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istProfile, istPassenger WHERE prof_pass_TechId = pass_TechId AND prof_profiletype_UniId > 0 AND pass_Name = N'Anna Szabó'")))

            Dim Passenger As Integer = CInt(P.Scalar("SELECT pass_TechId FROM istPassenger WHERE pass_Name = N'Anna Szabó'"))
            ' A program, reservation 900 and the row linking the passenger to it are inserted in
            ' one batch. The reservation takes the largest program id, which is the program just
            ' inserted.
            P.Scalar("INSERT INTO istProgram (prog_Name) VALUES (N'Balaton'); INSERT INTO istReservation (res_TechId, res_Number, res_curr_UniId, res_program_UniId) VALUES (900, N'R-900', 1, (SELECT MAX(prog_UniId) FROM istProgram)); INSERT INTO istReservationPassenger (respass_pass_TechId, respass_res_TechId) VALUES (" & Passenger & ", 900)")
            Click_(Screen, "LoadReservationsBTN")
            ' Loading the reservations must show no message box. The info table must then hold
            ' exactly the one reservation linked above.
            Assert.Empty(P.Shown)
            Assert.Equal(1, FinanceProgram.Member(Screen, "PassengerDS").istInfo.Rows.Count)
        End Sub

        <Fact>
        Public Sub ReceiptOfEachKindIsMadeInTheCurrentYear()
            ' Each number is a register type id. A receipt is made in the lowest-id register of
            ' that type whose cashreg_InOut is 1.
            For Each Kind As Integer In New Integer() {2, 3, 4, 5, 9}
                Dim Register As Integer = CInt(P.Scalar("SELECT MIN(cashreg_UniId) FROM istCashRegister WHERE cashreg_InOut = 1 AND cashreg_cashregtype_UniId = " & Kind))
                Dim Screen As Finance.daldelorCashReceipt = P.Open(New Finance.daldelorCashReceipt(Register))
                FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
                FinanceProgram.Member(Screen, "c_cashrec_Name").Text = "Nagy Éva " & Kind
                FinanceProgram.Member(Screen, "c_cashrec_Item1").Text = "Előleg"
                FinanceProgram.Member(Screen, "cashrec_Price1").Value = 5000D
                ' Type 2 needs a bank receipt number, and types 4, 5 and 9 need an account and a
                ' transaction number. Type 3 gets neither.
                If Kind = 2 Then Type_(Screen, "cashrec_BankReceiptNumber", "B-1")
                If Kind > 3 Then
                    Type_(Screen, "c_cashrec_BankAccountNumber", "11700000-12345678")
                    Type_(Screen, "c_cashrec_TransNumber", "T-" & Kind)
                End If
                FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
                ' Exactly one receipt with this type's name must exist in the register, dated in
                ' the current year of the database server's clock.
                Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istCashReceipt WHERE cashrec_cashreg_UniId = " & Register & " AND cashrec_Name = N'Nagy Éva " & Kind & "' AND YEAR(cashrec_Date) = YEAR(GETDATE())")))
                ' NoConfirmOnClose is set before Close, so the screen closes without a question
                ' and the next type can open its own screen.
                Screen.NoConfirmOnClose = True
                Screen.Close()
            Next
        End Sub

        ''' <summary>Shows the tab page of a control, as the user does before using it.</summary>
        Private Shared Function Show_(ByVal Screen As Object, ByVal Name As String) As Control
            ' The control is looked up by name through FinanceProgram.Member, and its parents are
            ' then walked up to the nearest TabPage.
            Dim Box As Control = FinanceProgram.Member(Screen, Name)
            Dim Page As Control = Box.Parent
            ' The walk stops at the first TabPage or at the top of the parent chain. A control on
            ' no tab page leaves Page as Nothing, and no tab is selected.
            While Page IsNot Nothing AndAlso Not TypeOf Page Is TabPage : Page = Page.Parent : End While
            ' The page's parent is taken to be its TabControl. Selecting the page makes its
            ' controls visible, so they can be clicked and bound like a user's.
            If Page IsNot Nothing Then CType(Page.Parent, TabControl).SelectedTab = Page
            ' DoEvents lets the tab switch and its layout finish before the caller uses the
            ' control.
            Application.DoEvents()
            Return Box
        End Function

        Private Shared Sub Click_(ByVal Screen As Object, ByVal Name As String)
            ' Show_ runs first, because Button.PerformClick raises Click only when the button is
            ' visible and enabled. The DoEvents after it lets any screen the click opens finish
            ' appearing.
            CType(Show_(Screen, Name), Button).PerformClick()
            Application.DoEvents()
        End Sub

        ''' <summary>Types a text into a bound box and leaves it, as the user does.</summary>
        Private Shared Sub Type_(ByVal Screen As Object, ByVal Name As String, ByVal Text As String)
            Dim Box As Control = Show_(Screen, Name)
            ' Setting Text alone would leave the bound row unchanged until the box loses focus.
            ' WriteValue commits the text as leaving the box would.
            Box.Text = Text
            Box.DataBindings("Text").WriteValue()
        End Sub

    End Class

End Namespace
