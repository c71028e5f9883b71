Imports Xunit

Partial Public Class MasterDataTests

    ''' <summary>A reservation with two passengers for the one-off documents and the bus ticket.</summary>
    Private Sub AddReservation()
        ' This inserts reservation 7. The six values fill @p0 to @p5 in order.
        Sql.Execute("INSERT INTO istReservation (res_TechId, res_SysActive, res_resstat_UniId, res_Number, res_PositionNumber, res_Program, res_DateFrom, res_DateTo, res_Adult, res_Child, res_Infant, res_ClientName) VALUES (7, 1, 1, @p0, @p1, @p2, @p3, @p4, 2, 0, 0, @p5)", "F-0007", "BUD-270701", "Bécsi hétvége", New Date(2099, 7, 1), New Date(2099, 7, 3), "Kiss Anna")
        For Each Name As String In New String() {"Kiss Anna", "Kiss Béla"}
            ' Both passengers belong to reservation 7 and are active.
            Sql.Execute("INSERT INTO istReservationPassenger (respass_SysActive, respass_res_TechId, respass_Name) VALUES (1, 7, @p0)", Name)
        Next
    End Sub

    <Fact>
    Public Sub BusTicketIsMadeSavedAndShownInThePrintView()
        AddReservation()
        ' The ticket opens with key 0 in Insert mode. The test then expects one current
        ' reservation row and the two passengers added above.
        Birth(New Reservation.daldelorUniqueTicket(0, FormTypes.Insert))
        Assert.Equal(1, Screen.ParentTableCM.Count)
        Assert.Equal(2, CType(Field("PassangerListBox"), ListBox).Items.Count)
        ' Modify, then enter the destination, then save. Reaching Browse means the save was
        ' accepted, and the row is then read back by reservation 7.
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        Enter("uniticket_Destination", "Bécs, Práter")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        Assert.Equal("Bécs, Práter", CStr(Scalar("SELECT uniticket_Destination FROM istUniqueTicket WHERE uniticket_res_TechId = 7")))
        ' Print opens the print view in the host window, and Host.WhichForm reports it.
        Press(NavigatorEventTypes.Print, NavigatorButtons.Birth)
        Assert.IsType(Of CaltaVik.daldelorPrintView)(Host.WhichForm)
    End Sub


    <Fact>
    Public Sub LowCostBookingScreenIsBuilt()
        ' Its two grid table styles no longer collide under Mono (the list's is named before it is added).
        Using F As New Reservation.daldelorFapadTicket(FormTypes.Insert)
            ' Find with True also searches nested controls, and (0) throws if DataGrid1 is absent.
            ' The form is only constructed, never shown, and Using disposes it.
            Assert.Equal(2, CType(F.Controls.Find("DataGrid1", True)(0), DataGrid).TableStyles.Count)
        End Using
    End Sub


    <Fact>
    Public Sub EachOneOffDocumentIsMadeForAReservationSavedFoundAndShownUnderItsTitle()
        AddReservation()
        ' Titles and Types are paired by index. The query below filters on unirep_unireptype_UniId
        ' = i, so the type id saved for Types(i) must equal i.
        Dim Titles As String() = {"Egyedi megrendelő", "Megrendelőlap", "Egyedi voucher", "Egyedi visszaigazolás", "Egyedi ajánlatkérés"}
        ' As the five menu entries open them.
        Dim Types As UniqueReportType() = {UniqueReportType.Order, UniqueReportType.PurchaseOrder, UniqueReportType.Schedule, UniqueReportType.Confirmation, UniqueReportType.IncentiveCommercialProposal}
        For i As Integer = 0 To 4
            Dim Report As New Reservation.daldelorUniqueReport(Types(i))
            Birth(Report)
            Assert.Equal(Titles(i), Report.Text)
            ' AddNew comes first, so that FillFromReservation(7) writes into the new row.
            Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
            Report.FillFromReservation(7)
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, Screen.FormState)
            ' The passenger name must come from reservation 7's client name.
            Assert.Equal("Kiss Anna", CStr(Scalar("SELECT unirep_PassName FROM istUniqueReport WHERE unirep_unireptype_UniId = " & i)))
            ' NoConfirmOnClose stops a confirmation prompt from blocking Close.
            Screen.NoConfirmOnClose = True
            Screen.Close()
            ' Found again, and shown in the print view under its title.
            Report = New Reservation.daldelorUniqueReport(Types(i))
            Birth(Report)
            ' Exactly one document is listed. Its res_Number, F-0007, ties it to reservation 7.
            Assert.Equal(1, Screen.ParentView.Count)
            Assert.Equal("F-0007", CStr(Screen.ParentTableCM.Current("res_Number")))
            Press(NavigatorEventTypes.Print, NavigatorButtons.Birth)
            Assert.IsType(Of CaltaVik.daldelorPrintView)(Host.WhichForm)
            Assert.Equal(Titles(i), Host.WhichForm.Text)
            ' The print view closes before the screen, so the next round starts with neither open.
            Host.WhichForm.Close()
            Screen.NoConfirmOnClose = True
            Screen.Close()
        Next
    End Sub

    <Fact>
    Public Sub OneOffDocumentWithoutAddresseeGetsTheScreensMessage()
        ' No reservation is added here, and nothing fills the addressee.
        Birth(New Reservation.daldelorUniqueReport(UniqueReportType.Order))
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        ' The save is refused: the form stays out of Browse, the error sits on c_unirep_Name, and
        ' no row is written.
        Assert.NotEqual(FormStates.Browse, Screen.FormState)
        Assert.Equal("Adja meg a címzett nevét.", Screen.ErrorProvider.GetError(Field("c_unirep_Name")))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM istUniqueReport")))
    End Sub

End Class
