' Drives the booking wizard of this form: it loads lookup lists when the form initialises, then
' moves through transport, accommodation and room/headcount panels. Each Show… method runs stored
' procedures into ReservationBookingDS tables, switches which panel and buttons are visible, and
' sets the window title. ShowAccomodationPanel filters the room contracts by the accommodation
' currently bound through AccomodationCM. ShowRoomOptionPanel relies on rows already marked as
' selected in istTransportCont or SelectedRoomView to work out the stay's first and last dates.
' SetAccomodation refreshes the service data for every selected room contract.
Imports CaltaVik
Imports CaltaVik.SysXApi
Imports Reservation.ReservationBookingDS
Imports Insurance.InsuranceOrderDS

Partial Public Class daldelorReservationBooking
    Inherits CaltaVik.DataForm

#Region "Windows Form Designer generated code"


#End Region

#Region "SetAccomodation"
    ''' <summary>
    ''' Szállás foglalások tartalmának frissítése a szolgáltatások friss listájával.
    ''' </summary>
    Private Sub SetAccomodation()
        Dim AccomodationContDataRows As ReservationBookingDS.istAccomodationContRow()
        Dim AccomodationContDataRow As ReservationBookingDS.istAccomodationContRow
        If AccomSelected.Checked Then
            ' Only contract rows the user ticked take part; if the accommodation checkbox is off,
            ' the method does nothing.
            AccomodationContDataRows = CType(ReservationBookingDS.istAccomodationCont.Select("accomcont_Selected = 1"), ReservationBookingDS.istAccomodationContRow())
            For Each AccomodationContDataRow In AccomodationContDataRows
                ' For each selected room contract, GetCurrentService is run with the program, that
                ' row's room type, two zero arguments and the row's own date range, and the result
                ' is loaded into istService.
                ExecuteReader("EXEC GetCurrentService " & _
                    Program_UniId.SelectedValue.ToString & ", " & AccomodationContDataRow.accomroomtype_UniId.ToString & ", 0, 0, " & _
                    Date2SqlStr(AccomodationContDataRow.accomcont_DateFrom) & ", " & _
                    Date2SqlStr(AccomodationContDataRow.accomcont_DateTo), Nothing, ReservationBookingDS.istService, False, Nothing, -1)

                ' SetCurrentService works on the istService rows just loaded, keyed by this
                ' contract's id.
                SetCurrentService(AccomodationContDataRow.accomcont_UniId, 0, 0, ReservationBookingDS.istService, True, 0, 0)
                ' Emptying istService after each contract stops service rows from one contract
                ' building up into the next iteration's table.
                ReservationBookingDS.istService.Rows.Clear()
            Next
        End If
    End Sub
#End Region

    Private Sub daldelorReservationBooking__InitializeDataForm() Handles Me._InitializeDataForm

#Region "Utaslista"
        ' Fills the lookup tables used by the form's combo boxes; apart from the first query,
        ' every query keeps only rows whose SysActive flag is 1.
        AddAssistantView("SELECT posnumop_UniId, posnumop_Name, posnumop_Value FROM istPositionnumberOption WHERE posnumop_Value = 1 AND posnumop_SysActive = 1", ReservationBookingDS.istPositionNumberOption, "", -1)
        ' Clients are joined to their travel agency, and only clients with a positive agency id
        ' are listed.
        AddAssistantView("SELECT client_UniId, client_TechId, client_Name, client_trag_UniId, client_organizer, client_OrganizerAgent, client_OrganizerConsignee, trag_trag_UniId, client_Reseller, client_ResellerAgent, trag_UID FROM istClient, istTravelAgency WHERE client_trag_UniId = trag_UniId AND client_trag_UniId > 0 AND client_SysActive = 1 ORDER BY client_Name", ReservationBookingDS.istClient, 0, 0, "--- Üres ---", 0, False, False, 0, False, False, False, "")
        AddAssistantView("SELECT catalog_UniId, catalog_Name FROM istCatalog WHERE catalog_Active = 1 AND catalog_SysActive = 1 ORDER BY catalog_Name", ReservationBookingDS.istCatalog, 0, "--- Üres ---")
        AddAssistantView("SELECT region_UniId, region_Name FROM istRegion WHERE region_SysActive = 1 ORDER BY region_Name", ReservationBookingDS.istRegion, 0, "--- Üres ---")
        AddAssistantView("SELECT progtype_UniId, progtype_Name FROM istProgramType WHERE progtype_SysActive = 1 ORDER BY progtype_Name", ReservationBookingDS.istProgramType, 0, "--- Üres ---")
        ' Programs are listed only when their catalog is active, so programs in inactive catalogs
        ' never appear.
        AddAssistantView("SELECT prog_UniId, prog_Name, prog_reg_UniId, prog_progtype_UniId, prog_catalog_UniId FROM istProgram, istCatalog WHERE catalog_UniId = prog_Catalog_UniId AND catalog_Active = 1 AND catalog_SysActive = 1 AND prog_SysActive = 1 ORDER BY prog_Name", ReservationBookingDS.istProgram, 0, "--- Üres ---", 0, 0, 0)
        AddAssistantView("SELECT transtype_UniId, transtype_Name FROM istTransportType WHERE transtype_SysActive = 1 ORDER BY transtype_Name", ReservationBookingDS.istTransportType, "", -1)
        AddAssistantView("SELECT acctype_UniId, acctype_Name FROM istAccomType WHERE acctype_SysActive = 1 ORDER BY acctype_Name", ReservationBookingDS.istAccomType, 0, "--- Üres ---")
        AddAssistantView("SELECT acccat_UniId, acccat_Name FROM istAccomCategory WHERE acccat_SysActive = 1 ORDER BY acccat_Name", ReservationBookingDS.istAccomCategory, 0, "--- Üres ---")
        AddAssistantView("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_SysActive = 1 ORDER BY curr_Name", ReservationBookingDS.istCurrency, "--- Üres ---", -1)
        AddAssistantView("SELECT * FROM istServiceRule WHERE servrule_SysActive = 1", ReservationBookingDS.istServiceRule, "", -1)

#End Region

    End Sub

#Region "ShowValueSearchPanel"
    ''' <summary>
    ''' A Foglalási ajánlatot tartalmazó panel megjelenítése.
    ''' </summary>
    Private Sub ShowSearchPanel()

    End Sub
#End Region
#Region "ShowValueTransportPanel"
    ''' <summary>
    ''' A Közlekedést kiválasztó panel megjelenítése.
    ''' </summary>
    Private Sub ShowTransportPanel()
#Region "Oda - vissza"
        ' Keeps the informational direction selector on the same index as the editable one.
        TransportDirection_UniId_Info.SelectedIndex = TransportDirection_UniId.SelectedIndex

        ' Outbound offers are searched in a window centred on the start date. If the start is day
        ' D and DiffrenceFrom is 2, the window runs from D-2 to D+2. The last argument is
        ' -Checked, which is "1" when accommodation is selected and "0" otherwise.
        AddAssistantView("EXEC GetTransportCont_There " & _
            Program_UniId.SelectedValue.ToString & ", " & _
            TransportType_UniId.SelectedValue.ToString & ", " & TransportDirection_UniId.SelectedIndex.ToString & ", " & _
            Date2SqlStr(Search_DateFrom.Value.AddDays(-DiffrenceFrom.Value)) & ", " & _
            Date2SqlStr(Search_DateFrom.Value.AddDays(DiffrenceFrom.Value)) & ", " & _
            Currency_UniId.SelectedValue.ToString & ", " & _
            (-AccomSelected.Checked).ToString, ReservationBookingDS.istTransportCont, "", -1)
        ' Shows the user the same outbound window that was sent to the query.
        DateFromInterval.Text = "(" & Search_DateFrom.Value.AddDays(-DiffrenceFrom.Value).ToShortDateString + " - " + Search_DateFrom.Value.AddDays(DiffrenceFrom.Value).ToShortDateString + ")"

        ' Return offers are centred on day D + Search_Days. With Search_Days 7 and DiffrenceTo 1,
        ' the window is D+6 to D+8. The rows go into the same istTransportCont table as the
        ' outbound rows.
        AddAssistantView("EXEC GetTransportCont_Back " & _
            Program_UniId.SelectedValue.ToString & ", " & _
            TransportType_UniId.SelectedValue.ToString & ", " & TransportDirection_UniId.SelectedIndex.ToString & ", " & _
            Date2SqlStr(Search_DateFrom.Value.AddDays(Search_Days.Value + -DiffrenceTo.Value)) & ", " & _
            Date2SqlStr(Search_DateFrom.Value.AddDays(Search_Days.Value + DiffrenceTo.Value)) & ", " & _
            Currency_UniId.SelectedValue.ToString & ", " & _
            (-AccomSelected.Checked).ToString, ReservationBookingDS.istTransportCont, "", -1)

        DateToInterval.Text = "(" & Search_DateFrom.Value.AddDays(Search_Days.Value + -DiffrenceTo.Value).ToShortDateString + " - " + Search_DateFrom.Value.AddDays(Search_Days.Value + DiffrenceTo.Value).ToShortDateString + ")"
#End Region
        ' When no accommodation is wanted, the transport step is the last one, so Booking replaces
        ' Next.
        BookingBTN.Visible = Not AccomSelected.Checked
        NextBTN.Visible = AccomSelected.Checked
        BackBTN.Visible = True
        TransportPNL.Visible = True
        AccomodationPNL.Visible = False
        RoomOptionPanel.Visible = False
        SearchPNL.Visible = False
        Me.Text = "Foglalás - Közlekedés"
    End Sub
#End Region

    ''' <summary>
    ''' The form keeps this manager for the accommodation list binding, and ShowAccomodationPanel
    ''' assigns it again on each call.
    ''' </summary>
    Private WithEvents AccomodationCM As CurrencyManager

#Region "ShowValueAccomodationPanel"
    ''' <summary>
    ''' A Szállást kiválasztó panel megjelenítése.
    ''' </summary>
    Private Sub ShowAccomodationPanel(ByVal ProgramID As Int16, ByVal DateFrom As Date, ByVal DateTo As Date)
#Region "Iktatszámok"
        ' Loads the accommodations, and their room contracts for the program, date range, currency
        ' and transport direction index, before the view filter below is applied.
        AddAssistantView("EXEC GetAccomodation " & ProgramID.ToString & ", " & Date2SqlStr(DateFrom) & ", " & Date2SqlStr(DateTo) & ", " & Currency_UniId.SelectedValue.ToString, ReservationBookingDS.istAccomodation, "", -1)
        AddAssistantView("EXEC GetAccomodationCont " & ProgramID.ToString & ", " & Date2SqlStr(DateFrom) & ", " & Date2SqlStr(DateTo) & ", " & TransportDirection_UniId.SelectedIndex.ToString, ReservationBookingDS.istAccomodationCont, "", -1)
#End Region
#Region "Számított mezők"
        Accom_DateFrom.Value = DateFrom.Date
        Accom_DateTo.Value = DateTo.Date
        ' Counts the difference in days between the two dates; for example, day 3 to day 8 gives
        ' 5.
        Accom_Days.Text = DateDiff(DateInterval.Day, DateFrom, DateTo).ToString
        ' The manager's Current row is the accommodation highlighted in AccomView. Its accom_UniId
        ' limits AccomContView to that accommodation's rooms.
        AccomodationCM = CType(BindingContext(AccomView), CurrencyManager)
        If AccomodationCM.Count > 0 Then
            AccomContView.RowFilter = "accomroomtype_accom_UniId = " & AccomodationCM.Current("accom_UniId").ToString
        Else
            ' With no accommodations returned, the filter asks for key 0, so the contract view
            ' only shows rows whose accommodation key is 0.
            AccomContView.RowFilter = "accomroomtype_accom_UniId = 0"
        End If
#End Region

        ' The type and category filters go back to 0 each time the panel opens.
        AccomodationType_UniId.SelectedValue = 0
        Category.SelectedValue = 0
        BookingBTN.Visible = False
        NextBTN.Visible = True
        BackBTN.Visible = True
        AccomodationPNL.Visible = True
        TransportPNL.Visible = False
        RoomOptionPanel.Visible = False
        SearchPNL.Visible = False
        Me.Text = "Foglalás - Szállás"

    End Sub
#End Region

#Region "ShowValueRoomOptionPanel"
    ''' <summary>
    ''' A Szobát kiválasztó panel megjelenítése.
    ''' </summary>
    Private Sub ShowRoomOptionPanel()

#Region "Számított mezők"
        ' Birth date input starts at today's date.
        BirthDate.Value = ToDay.Date

#End Region
        BookingBTN.Visible = True
        NextBTN.Visible = False
        BackBTN.Visible = True
        RoomOptionPanel.Visible = True
        AccomodationPNL.Visible = False
        TransportPNL.Visible = False
        SearchPNL.Visible = False
        Me.Text = "Foglalás - Szoba/létszám"

        ' For any transport type other than 5, the dates come from the chosen transport rows. For
        ' type 5, they come from the rooms or from the search window.
        If TransportType_UniId.SelectedValue <> 5 Then
            ' Index 0 uses both an outbound and a return line, index 1 only outbound lines, and
            ' index 2 only return lines. Each Select(...)(0) needs at least one matching selected
            ' row.
            Select Case TransportDirection_UniId.SelectedIndex
                Case 0
                    ' Start is the outbound arrival time and end is the return departure time.
                    C1DateEdit1.Value = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0)("transcont_DateTimeTo")
                    C1DateEdit2.Value = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0)("transcont_DateTimeFrom")
                Case 1
                    If AccomSelected.Checked Then
                        C1DateEdit1.Value = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0)("transcont_DateTimeTo")
                        ' Sorting by end date makes the last row the latest room end. The view is
                        ' then put back into start-date order.
                        SelectedRoomView.Sort = "accomcont_DateTo"
                        C1DateEdit2.Value = SelectedRoomView(SelectedRoomView.Count - 1)("accomcont_DateTo")
                        SelectedRoomView.Sort = "accomcont_DateFrom"
                    Else
                        ' Without accommodation, the outbound journey's own departure and arrival
                        ' times become the range.
                        C1DateEdit1.Value = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0)("transcont_DateTimeFrom")
                        C1DateEdit2.Value = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0)("transcont_DateTimeTo")
                    End If
                Case 2
                    If AccomSelected.Checked Then
                        ' Sorting by start date makes row 0 the earliest room start. The end date
                        ' comes from the return departure.
                        SelectedRoomView.Sort = "accomcont_DateFrom"
                        C1DateEdit1.Value = SelectedRoomView(0)("accomcont_DateFrom")
                        C1DateEdit2.Value = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0)("transcont_DateTimeFrom")
                    Else
                        C1DateEdit1.Value = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0)("transcont_DateTimeFrom")
                        C1DateEdit2.Value = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0)("transcont_DateTimeTo")
                    End If
            End Select
        Else
            If AccomSelected.Checked Then
                ' The range runs from the earliest room start to the latest room end. This leaves
                ' SelectedRoomView sorted by end date.
                SelectedRoomView.Sort = "accomcont_DateFrom"
                C1DateEdit1.Value = SelectedRoomView(0)("accomcont_DateFrom")
                SelectedRoomView.Sort = "accomcont_DateTo"
                C1DateEdit2.Value = SelectedRoomView(SelectedRoomView.Count - 1)("accomcont_DateTo")
            Else
                ' Without rooms, the widest search window is used, from D - DiffrenceFrom to D +
                ' Search_Days + DiffrenceTo.
                C1DateEdit1.Value = Search_DateFrom.Value.AddDays(-DiffrenceFrom.Value)
                C1DateEdit2.Value = Search_DateFrom.Value.AddDays(Search_Days.Value + DiffrenceTo.Value)
            End If
        End If

        ' Counts days inclusively. Day 1 to day 3 gives a DateDiff of 2, plus 1 makes 3.
        TextBox1.Text = (DateDiff(DateInterval.Day, C1DateEdit1.Value, C1DateEdit2.Value) + 1).ToString

    End Sub
#End Region

End Class
