' Turns the choices made on the booking search form into a new reservation when the booking button
' is pressed. The handler first derives the stay's start and end from the selected transport legs,
' the selected rooms or the search settings, and checks that the selected rooms hold enough beds.
' It then opens the reservation form, starts a new record and fills its header, including a
' position number built segment by segment from option rows. Next it queries GetCurrentService one
' call at a time into the shared istService table and passes each result to SetCurrentService,
' before the reservation form recounts days and prices.
Imports Base.Functions
Imports CaltaVik.Globals
Imports CaltaVik.DataHelper
Imports C1.Win.C1Input
Imports System.Web.Mail
Imports CaltaVik.Functions.Time
Imports CaltaVik.Functions.Validators
Imports C1.Win.C1List
Imports CaltaVik.EventArgs
Imports CaltaVik.Enums
Imports C1.Win.C1Command
Imports System.Data.SqlClient
Imports System.Web.HttpUtility

Partial Public Class daldelorReservationBooking
    Inherits CaltaVik.DataForm

#Region " Variables and constants/Windows Form Designer generated code "

#Region " Variables and Constants "
#End Region

#Region " Windows Form Designer generated code "
#End Region

#End Region

#Region " Control events "

#Region " ForeignKey change events "
#End Region

#Region " Extra Event of control"

#Region " Foglalás "
#Region " Foglalasi feltételek generálása "

    ''' <summary>
    ''' Selected transport legs are read with Select(...)(0), so the leg for the chosen direction
    ''' must have transcont_Selected = 1 or the indexing throws. SelectedIndex 0 uses both legs, 1
    ''' only the transline_There leg and 2 only the transline_Back leg.
    ''' </summary>
    Private Sub BookingBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookingBTN.Click
        Dim ResRow As DataRow
        ' When the transport type is 5, the legs are not used for dates; the period comes from the
        ' selected rooms or from the search settings instead.
        If TransportType_UniId.SelectedValue <> 5 Then  'Az orsáközi részt ki kell venni
            Select Case TransportDirection_UniId.SelectedIndex
                Case 0 'oda - vissza utazás
                    ' For a round trip the period starts when the outbound leg arrives
                    ' (DateTimeTo) and ends when the return leg departs (DateTimeFrom).
                    DateFrom = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_DateTimeTo")
                    DateTo = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_DateTimeFrom")
                Case 1 'Csak oda utazás
                    If AccomSelected.Checked Then
                        DateFrom = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_DateTimeTo")
                        ' Sorting by checkout date puts the latest checkout last. The sort
                        ' is restored afterwards.
                        SelectedRoomView.Sort = "accomcont_DateTo"
                        DateTo = SelectedRoomView.Item(SelectedRoomView.Count - 1).Item("accomcont_DateTo")
                        SelectedRoomView.Sort = "accomcont_DateFrom"
                    Else
                        ' Without rooms, the period is simply the outbound leg's own departure and
                        ' arrival.
                        DateFrom = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_DateTimeFrom")
                        DateTo = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_DateTimeTo")
                    End If

                Case 2  'Csak vissza utazás
                    If AccomSelected.Checked Then
                        SelectedRoomView.Sort = "accomcont_DateFrom"
                        ' The period starts at the earliest room check-in and ends when the return
                        ' leg departs.
                        DateFrom = SelectedRoomView.Item(0).Item("accomcont_DateFrom")
                        DateTo = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_DateTimeFrom")
                    Else
                        ' Without rooms, the period is the return leg's own departure and arrival.
                        DateFrom = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_DateTimeFrom")
                        DateTo = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_DateTimeTo")
                    End If
            End Select
        ElseIf AccomSelected.Checked Then  'Orságközi utazás, szállás kijelölésénél
            ' Item 0 is the earliest check-in only because the view is sorted by
            ' accomcont_DateFrom at this point.
            DateFrom = SelectedRoomView.Item(0).Item("accomcont_DateFrom")
            SelectedRoomView.Sort = "accomcont_DateTo"
            DateTo = SelectedRoomView.Item(SelectedRoomView.Count - 1).Item("accomcont_DateTo")
            SelectedRoomView.Sort = "accomcont_DateFrom"
        Else 'Config szerint veszi a dátumokat
            ' Example: search start day D, DiffrenceFrom 1, Search_Days 7 and DiffrenceTo 2 give
            ' DateFrom = D-1 and DateTo = D+9.
            DateFrom = Search_DateFrom.Value.AddDays(DiffrenceFrom.Value * -1)
            DateTo = Search_DateFrom.Value.AddDays(Search_Days.Value + DiffrenceTo.Value)
        End If

        If AccomSelected.Checked Then
            ' Infants are left out of the head count, so they need no bed in the check below.
            HeadCount = Convert.ToInt16(Adults.Value + Children.Value)
            ' This counter starts at the full head count and shrinks as room rows are booked
            ' together with transport; whatever remains gets transport-only services later.
            Remain_HeadCount_Transport = HeadCount
            ' An Integer holds the total bed count of all selected rooms.
            Dim RoomCount As Integer = 0
            Dim RoomRowView As DataRowView

            For Each RoomRowView In SelectedRoomView
                ' Each row contributes (beds + extra beds) times the number of rooms. For example,
                ' 2 beds plus 1 extra bed times 3 rooms gives 9 places.
                RoomCount += ((RoomRowView("accomroomtype_ExtraBed") + RoomRowView("accomroomtype_Bed")) * RoomRowView("accomcont_Amount"))
            Next
            ' If there are fewer places than people, the warning is shown and nothing is created,
            ' because the reservation form has not been opened yet.
            If RoomCount < HeadCount Then
                MsgBox(GetMessage(267), MsgBoxStyle.Exclamation, Me.Text)
                Exit Sub
            End If
        End If

        Dim ResDaysRow As DataRow

        ' Opening the reservation form and simulating its New button gives ParentTableCM a fresh
        ' current record; every write below depends on that record existing.
        MdiParent.FormBirth(ReservationFrm, Me)
        ReservationFrm.NavigatorEvents(New NavigatorEventTypeEventArg(NavigatorEventTypes.NewBtnClick, NavigatorButtons.NewBtn))

        ' Rows(0) throws if the program, its type or its region is not active, so the booking
        ' stops here in that case.
        ResRow = ExecuteReader("SELECT prog_reg_UniId, prog_catalog_UniId, progtype_Code, prog_Code, region_Code FROM istRegion, istProgram, istProgramType WHERE prog_SysActive = 1 AND progtype_SysActive = 1 AND region_SysActive = 1 AND prog_reg_UniId = region_UniId AND prog_progtype_UniId = progtype_UniId AND prog_UniId = " & CInt(Program_UniId.SelectedValue).ToString, Nothing, Nothing, False, Nothing, -1).Rows(0)


        With ReservationFrm.ParentTableCM
            .Current("res_program_UniId") = Program_UniId.SelectedValue
            .Current("res_Adult") = Adults.Value
            .Current("res_Child") = Children.Value
            .Current("res_Infant") = Infants.Value
            .Current("res_catalog_UniId") = ResRow("prog_catalog_UniId")
            .Current("res_region_UniId") = ResRow("prog_reg_UniId")
            .Current("res_client_TechId_TourOperator") = Organizer_TechId.SelectedValue
            .Current("res_resstat_UniId") = 2
            ' Both the conditional and the deadline date fall two days after the booking date,
            ' which the new record must already hold.
            .Current("res_ConditionalDate") = .Current("res_BookingDate").AddDays(2)
            .Current("res_DeadlineDate") = .Current("res_BookingDate").AddDays(2)
            .Current("res_curr_UniId") = Currency_UniId.SelectedValue
            .Current("res_client_TechId_Sales") = ReSeller_TechId.SelectedValue
            .Current("res_client_TechId_TourOperator") = Organizer_TechId.SelectedValue
            .Current("res_DateFrom") = DateFrom
            .Current("res_DateTo") = DateTo

            ' Segments are added in the row order of istPositionNumberOption. Each segment ends
            ' with a dash except the date.
            For Each ResDaysRow In ReservationBookingDS.istPositionNumberOption.Rows
                Select Case ResDaysRow.Item("posnumop_Name")
                    Case "Szervező"
                        ' This segment assigns rather than appends, so it starts the number afresh
                        ' and drops any segments written before it.
                        .Current("res_PositionNumber") = ReservationBookingDS.istClient.Select("client_TechId = " & Organizer_TechId.SelectedValue.ToString)(0).Item("trag_UID") + "-"
                    Case "Programtípus"
                        .Current("res_PositionNumber") += ResRow.Item("progtype_Code") + "-"
                    Case "Program"
                        .Current("res_PositionNumber") += ResRow.Item("prog_Code") + "-"
                    Case "Régió"
                        .Current("res_PositionNumber") += ResRow.Item("region_Code") + "-"
                    Case "Szállás"
                        If AccomSelected.Checked Then
                            .Current("res_PositionNumber") += ReservationBookingDS.istAccomodation.Select("accom_Selected = 1")(0).Item("accom_Code") + "-"
                        Else
                            ' When no accommodation is chosen, the literal XXX keeps the segment
                            ' in place.
                            .Current("res_PositionNumber") += "XXX" & "-"
                        End If
                    Case "Dátum"
                        ' The date is written as two-digit year, month and day. For example, a
                        ' year ending in 24, month 3 and day 7 give 240307.
                        .Current("res_PositionNumber") += .Current("res_DateFrom").Year.ToString.Substring(2, 2)
                        .Current("res_PositionNumber") += IIf(.Current("res_DateFrom").Month.ToString.Length = 1, "0", "") + .Current("res_DateFrom").Month.ToString
                        .Current("res_PositionNumber") += IIf(.Current("res_DateFrom").Day.ToString.Length = 1, "0", "") + .Current("res_DateFrom").Day.ToString

                End Select
            Next

        End With

        ' Refresh pushes the values just written to the controls bound to the current record.
        ReservationFrm.ParentTableCM.Refresh()
        ' ExecuteReader fills istService, which is passed in as its target table. Each query
        ' therefore needs an empty table, so the Rows.Count checks below see only that query's
        ' result.
        ReservationBookingDS.istService.Rows.Clear()

        If AccomSelected.Checked Then
            'Foglalás ha szállás is van foglalva
            Dim ResAccomContView As ReservationBookingDS.istAccomodationContRow()
            ResAccomContView = ReservationBookingDS.istAccomodationCont.Select("accomcont_Selected = 1")

            Dim ResAccomContViewRow As ReservationBookingDS.istAccomodationContRow
            For Each ResAccomContViewRow In ResAccomContView
                ' For a round trip, the service combining this room type with both transport lines
                ' over the accommodation search dates is tried first.
                If TransportDirection_UniId.SelectedIndex = 0 Then ' If TransportDirectionh there and back
                    ExecuteReader("EXEC GetCurrentService " & CInt(Program_UniId.SelectedValue).ToString & ", " & ResAccomContViewRow.accomroomtype_UniId.ToString & ", " & CInt(ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transline_UniId")).ToString & ", " & CInt(ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transline_UniId")).ToString & ", " & Date2SqlStr(Accom_DateFrom.Value) & ", " & Date2SqlStr(Accom_DateTo.Value), Nothing, ReservationBookingDS.istService, False, Nothing, -1)
                End If

                ' If no combined service exists, or the trip is not round, the room is booked
                ' alone: the query runs over the row's own dates and SetCurrentService gets 0 for
                ' both transport contracts.
                If (ReservationBookingDS.istService.Rows.Count = 0) Or _
                    (Not TransportDirection_UniId.SelectedIndex = 0) Then
                    ReservationBookingDS.istService.Rows.Clear()
                    ExecuteReader("EXEC GetCurrentService " & CInt(Program_UniId.SelectedValue).ToString & ", " & ResAccomContViewRow.accomroomtype_UniId.ToString & ", 0, 0, " & Date2SqlStr(ResAccomContViewRow.accomcont_DateFrom) & ", " & Date2SqlStr(ResAccomContViewRow.accomcont_DateTo), Nothing, ReservationBookingDS.istService, False, Nothing, -1)
                    SetCurrentService(ResAccomContViewRow.accomcont_UniId, 0, 0, ReservationBookingDS.istService, True, 0, 0)
                Else
                    SetCurrentService(ResAccomContViewRow.accomcont_UniId, _
                                      ReservationBookingDS.istTransportCont.Select( _
                                        "transcont_Selected = 1 AND transline_There = 1") _
                                            (0).Item("transcont_UniId"), _
                                      ReservationBookingDS.istTransportCont.Select( _
                                          "transcont_Selected = 1 AND transline_Back = 1") _
                                            (0).Item("transcont_UniId"), ReservationBookingDS.istService, True, 0, 0)
                    ' Only people covered by a combined room-and-transport service are subtracted
                    ' from those still needing transport.
                    Remain_HeadCount_Transport -= (ResAccomContViewRow.Adult + ResAccomContViewRow.Child)
                End If
                ' The table is emptied so the next room row's query starts empty.
                ReservationBookingDS.istService.Rows.Clear()
            Next

            ' People still without transport, for example those in rooms booked without it, get
            ' transport-only services, with 0 as the room type.
            If Remain_HeadCount_Transport > 0 Then
                Select Case TransportDirection_UniId.SelectedIndex
                    Case 0
                        'A fennmaradó szolgáltatások kialakítása
                        ExecuteReader("EXEC GetCurrentService " & CInt(Program_UniId.SelectedValue).ToString & ", 0, " & CInt(ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transline_UniId")).ToString & ", " & CInt(ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transline_UniId")).ToString & ", " & Date2SqlStr(Accom_DateFrom.Value) & ", " & Date2SqlStr(Accom_DateTo.Value), Nothing, ReservationBookingDS.istService, False, Nothing, -1)

                        ' If no round-trip service exists, separate outbound and return services
                        ' are booked. The table is cleared between them so the second query is not
                        ' mixed with the first.
                        If ReservationBookingDS.istService.Rows.Count = 0 Then
                            ExecuteReader("EXEC GetCurrentService " & CInt(Program_UniId.SelectedValue).ToString & ", 0, " & CInt(ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transline_UniId")).ToString & ", 0, " & Date2SqlStr(Accom_DateFrom.Value) & ", " & Date2SqlStr(Accom_DateTo.Value), Nothing, ReservationBookingDS.istService, False, Nothing, -1)
                            SetCurrentService(0, ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_UniId"), 0, ReservationBookingDS.istService, False, 0, 0)
                            ReservationBookingDS.istService.Rows.Clear()
                            ExecuteReader("EXEC GetCurrentService " & CInt(Program_UniId.SelectedValue).ToString & ", 0, 0, " & CInt(ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transline_UniId")).ToString & ", " & Date2SqlStr(Accom_DateFrom.Value) & ", " & Date2SqlStr(Accom_DateTo.Value), Nothing, ReservationBookingDS.istService, False, Nothing, -1)
                            SetCurrentService(0, 0, ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_UniId"), ReservationBookingDS.istService, False, 0, 0)
                        Else
                            SetCurrentService(0, ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_UniId"), ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_UniId"), ReservationBookingDS.istService, False, 0, 0)
                        End If

                    Case 1 'Csak oda utazás
                        ' For one-way outbound, only the outbound line is passed and 0 is passed
                        ' for the return.
                        ExecuteReader("EXEC GetCurrentService " & CInt(Program_UniId.SelectedValue).ToString & ", 0, " & CInt(ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transline_UniId")).ToString & ", 0, " & Date2SqlStr(Accom_DateFrom.Value) & ", " & Date2SqlStr(Accom_DateTo.Value), Nothing, ReservationBookingDS.istService, False, Nothing, -1)
                        SetCurrentService(0, ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_UniId"), 0, ReservationBookingDS.istService, False, 0, 0)

                    Case 2  'Csak vissza utazás
                        ' For one-way return, 0 is passed for the outbound line and only the
                        ' return line is passed.
                        ExecuteReader("EXEC GetCurrentService " & CInt(Program_UniId.SelectedValue).ToString & ", 0, 0, " & CInt(ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transline_UniId")).ToString & ", " & Date2SqlStr(Accom_DateFrom.Value) & ", " & Date2SqlStr(Accom_DateTo.Value), Nothing, ReservationBookingDS.istService, False, Nothing, -1)
                        SetCurrentService(0, 0, ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_UniId"), ReservationBookingDS.istService, False, 0, 0)
                End Select
            End If
        Else
            'Foglalás ha nincs szállás
            Dim TransportThere As Integer
            Dim TransportBack As Integer
            Dim DateFrom2 As DateTime
            Dim DateTo2 As DateTime
            ' Without accommodation, the transport contract ids and the date window are chosen by
            ' direction, with 0 for a leg that is not used. The round-trip window runs from
            ' outbound arrival to return departure.
            Select Case TransportDirection_UniId.SelectedIndex
                Case 0
                    TransportThere = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_UniId")
                    TransportBack = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_UniId")
                    DateFrom2 = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_DateTimeTo")
                    DateTo2 = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_DateTimeFrom")
                Case 1
                    TransportThere = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_UniId")
                    TransportBack = 0
                    DateFrom2 = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_DateTimeFrom")
                    DateTo2 = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_DateTimeTo")
                Case 2
                    TransportThere = 0
                    TransportBack = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_UniId")
                    DateFrom2 = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_DateTimeFrom")
                    DateTo2 = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_DateTimeTo")
            End Select
            ' A single query covers all the chosen legs, so istService holds only this result when
            ' SetCurrentService reads it.
            ExecuteReader("EXEC GetCurrentService " & CInt(Program_UniId.SelectedValue).ToString & ", 0, " & TransportThere.ToString & ", " & TransportBack.ToString & ", " & Date2SqlStr(DateFrom2) & ", " & Date2SqlStr(DateTo2), Nothing, ReservationBookingDS.istService, False, Nothing, -1)
            ' The same direction cases pass the matching contract ids to SetCurrentService, with 0
            ' in the slot of any leg that is not booked.
            Select Case TransportDirection_UniId.SelectedIndex
                Case 0
                    SetCurrentService(0, ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_UniId"), ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_UniId"), ReservationBookingDS.istService, False, 0, 0)
                Case 1
                    SetCurrentService(0, ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0).Item("transcont_UniId"), 0, ReservationBookingDS.istService, False, 0, 0)
                Case 2
                    SetCurrentService(0, 0, ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0).Item("transcont_UniId"), ReservationBookingDS.istService, False, 0, 0)
            End Select
        End If

        'A napi bontás ellenőrzése és felvitele
        ReservationFrm.CountResDays()

        ' These calls run only after every service has been added, so the day breakdown and the
        ' totals cover the complete set.
        ReservationFrm.SumPrice()
        ReservationFrm.SetPrices()

    End Sub
#End Region
#End Region

#End Region

#End Region

End Class
