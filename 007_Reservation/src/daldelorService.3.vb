' Works out bed room and contingent bookings for the services of a reservation, using the detail,
' service and contingent tables of the form's ReservationDS. GetBaseService finds a turn's base
' accommodation service (rule 1), whose room type and room count GetFreeBed uses to measure the
' beds that the other price rows of that service still leave free. CheckServiceRules tests the
' stay's length and first weekday against the service rules and stops at the first breach with a
' warning. SetAccomContToService adds istReservationDetailCont rows that tie a detail to allotment
' nights, to a plain room count and to a head-count contingent. FindFirstChild tells whether a
' programme service has a live detail row with the child-counter rule.
Imports System.Data.SqlClient
Imports C1.Win.C1Input
Imports C1.Win.C1Command

Partial Public Class daldelorService

    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Scratch reference reused by SetAccomContToService: each block points it at a new row, fills
    ''' it and adds it, so after a call it holds the last row added.
    ''' </summary>
    Dim ResDetContRow As ReservationDS.istReservationDetailContRow

    ''' <summary>
    ''' When Nothing, allotment nights are read from istAccomodationCont with a direct query; when
    ''' set, SetAccomContToService asks it for them instead.
    ''' </summary>
    Private miteniaComm As CaltaVik.MiteniaComm


#Region " Internal Class Declarations "




#End Region

    ''' <summary>
    ''' Returns how many more persons the detail's bed kind can take in the base service's rooms.
    ''' Persons on the other price rows of the same turn and programme service are sorted into
    ''' main-bed, extra-bed and either-bed counts. Either-bed persons are charged to the other bed
    ''' kind first, and only reduce this kind's free beds when they no longer fit there. Example: 2
    ''' beds and 1 extra bed a room, 3 rooms, 4 main, 1 extra and 1 either-bed person give FreeBed 2
    ''' and FreeExtraBed 2. A main-bed or extra-bed row then gets 2, and an either-bed row gets 3.
    ''' </summary>
    Private Function GetFreeBed(ByVal ResDetRow As ReservationDS.istReservationDetailRow, _
                           ByVal Base_ProgServRow As ReservationDS.istProgramServiceRow) As Integer
        Dim FreeBed, FreeExtraBed As Short
        Dim BaseMBedCount, BaseExtraBedCount As Short
        Dim ResMBedCount, ResExtraBedCount As Short
        Dim BaseSingleBedCount As Short
        Dim BaseResBeds As ReservationDS.istReservationDetailRow()
        BaseMBedCount = 0
        BaseExtraBedCount = 0
        BaseSingleBedCount = 0
        ' Rows sharing the detail's own servprice_UniId are left out, so the persons already on
        ' this price row are not counted against it.
        BaseResBeds = DirectCast(ReservationDS.istReservationDetail.Select("resdet_resturn_UniId = " & ResDetRow.resdet_resturn_UniId.ToString & _
                                                            " AND resdet_progserv_UniId = " & ResDetRow.resdet_progserv_UniId.ToString & _
                                                            " AND resdet_servprice_UniId <> " & ResDetRow.resdet_servprice_UniId.ToString), ReservationDS.istReservationDetailRow())
        Dim BaseResBedRow As ReservationDS.istReservationDetailRow
        For Each BaseResBedRow In BaseResBeds
            ' Rule 1 counts as a main bed whatever its bed flags say; a row with neither flag and
            ' another rule is counted nowhere.
            If BaseResBedRow.servrule_UniId = 1 Or (BaseResBedRow.servrule_MainBed = True And BaseResBedRow.servrule_ExtraBed = False) Then
                BaseMBedCount += BaseResBedRow.resdet_Person
            ElseIf BaseResBedRow.servrule_MainBed = False And BaseResBedRow.servrule_ExtraBed = True Then
                BaseExtraBedCount += BaseResBedRow.resdet_Person
            ElseIf BaseResBedRow.servrule_MainBed = True And BaseResBedRow.servrule_ExtraBed = True Then
                BaseSingleBedCount += BaseResBedRow.resdet_Person
            End If
        Next
        ' The room count comes from the first detail row booked on the base price, in any turn;
        ' indexing an empty Select result throws, so Base_ProgServRow needs at least one detail
        ' row on its price.
        Dim RoomCount As Short = CShort(ReservationDS.istReservationDetail.Select("resdet_servprice_UniId = " & Base_ProgServRow.servprice_UniId.ToString)(0).Item("resdet_Room"))
        FreeBed = Base_ProgServRow.accomroomtype_Bed * RoomCount - BaseMBedCount
        FreeExtraBed = Base_ProgServRow.accomroomtype_ExtraBed * RoomCount - BaseExtraBedCount
        If ResDetRow.servrule_UniId = 1 Or (ResDetRow.servrule_MainBed = True And ResDetRow.servrule_ExtraBed = False) Then
            ' If the either-bed persons fit in the free extra beds, the main beds stay as they
            ' are; otherwise the overflow comes off the main beds, e.g. FreeBed 2, FreeExtraBed 2
            ' and 3 either-bed persons give 2 + 2 - 3 = 1.
            If FreeExtraBed - BaseSingleBedCount >= 0 Then
                Return FreeBed
            Else
                Return FreeBed + FreeExtraBed - BaseSingleBedCount
            End If
        ElseIf ResDetRow.servrule_MainBed = False And ResDetRow.servrule_ExtraBed = True Then
            ' Mirror of the main-bed case: either-bed persons are placed in free main beds first.
            If FreeBed - BaseSingleBedCount >= 0 Then
                Return FreeExtraBed
            Else
                Return FreeBed + FreeExtraBed - BaseSingleBedCount
            End If
        ElseIf ResDetRow.servrule_MainBed = True And ResDetRow.servrule_ExtraBed = True Then
            ' An either-bed person can use any free bed, so the answer is the pooled free beds
            ' less the either-bed persons already placed; a row in none of the three bed kinds
            ' reaches End Function and returns 0.
            Return FreeBed + FreeExtraBed - BaseSingleBedCount
        End If
    End Function

    ''' <summary>
    ''' Looks for the single rule-1 detail row of the same programme service and turn, then the
    ''' single service row with its price id. If either Select finds no row, or more than one, the
    ''' result is Nothing, which GetFreeBed cannot take.
    ''' </summary>
    Private Function GetBaseService(ByVal ResDetRow As ReservationDS.istReservationDetailRow) As ReservationDS.istProgramServiceRow
        Dim BaseServDetRow As ReservationDS.istReservationDetailRow = Nothing
        Dim BaseServRow As ReservationDS.istProgramServiceRow = Nothing
        If ReservationDS.istReservationDetail.Select("servrule_UniId = 1 AND resdet_progserv_UniId = " & ResDetRow.resdet_progserv_UniId.ToString & _
                                                     " AND resdet_resturn_UniId = " & _
                                                     ResDetRow.resdet_resturn_UniId.ToString).Length = 1 Then
            BaseServDetRow = DirectCast(ReservationDS.istReservationDetail.Select("servrule_UniId = 1 AND resdet_progserv_UniId = " & ResDetRow.resdet_progserv_UniId.ToString & _
                                                                         " AND resdet_resturn_UniId = " & _
                                                                         ResDetRow.resdet_resturn_UniId.ToString)(0), ReservationDS.istReservationDetailRow)
            If ReservationDS.istProgramService.Select("servprice_UniId = " & BaseServDetRow.resdet_servprice_UniId.ToString).Length = 1 Then
                BaseServRow = DirectCast(ReservationDS.istProgramService.Select("servprice_UniId = " & BaseServDetRow.resdet_servprice_UniId.ToString)(0), ReservationDS.istProgramServiceRow)
            End If
        End If
        Return BaseServRow
    End Function

    ''' <summary>
    ''' Returns True after a warning for the first rule row the stay breaks, and otherwise False,
    ''' the Boolean default at End Function. That includes an empty ServiceRuleView. Only rule rows
    ''' whose price period begins and ends no later than the current ProgServCM row's are checked.
    ''' </summary>
    Private Function CheckServiceRules() As Boolean
        Dim tmpDateFrom, tmpDateTo As Date
        Dim view_Row As DataRowView
        For Each view_Row In ServiceRuleView
            If (view_Row("servprice_DateFrom") <= ProgServCM.Current("servprice_DateFrom")) And _
             (view_Row("servprice_DateTo") <= ProgServCM.Current("servprice_DateTo")) Then

                ' With no turn service listed, the stay is the one typed in the search fields;
                ' otherwise it is the current turn's.
                If TurnServiceView.Count = 0 Then
                    tmpDateFrom = search_DateFrom.Value
                    tmpDateTo = search_DateTo.Value
                Else
                    tmpDateFrom = ResTurnCM.Current("resturn_DateFrom")
                    tmpDateTo = ResTurnCM.Current("resturn_DateTo")
                End If

                If CBool(view_Row("servrule_Day")) Then
                    ' The stay length counts both end days, so the 1st to the 5th gives 4 + 1 = 5
                    ' days. A limit of 0 means no limit. A 5-day stay fails an ExtensionFrom of 7
                    ' and an ExtensionTo of 3.
                    If (view_Row("servprice_ExtensionFrom") <> 0) And (view_Row("servprice_ExtensionFrom") > tmpDateTo.Subtract(tmpDateFrom).TotalDays + 1) Then
                        MsgBox(CaltaVik.Globals.GetMessage(452), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, Me.Text)
                        Return True
                    End If
                    If (view_Row("servprice_ExtensionTo") <> 0) And (view_Row("servprice_ExtensionTo") < tmpDateTo.Subtract(tmpDateFrom).TotalDays + 1) Then
                        MsgBox(CaltaVik.Globals.GetMessage(453), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, Me.Text)
                        Return True
                    End If
                End If
                ' Only the weekday of the first day is checked against the price's weekday flags.
                If CBool(view_Row("servrule_WeekDays")) Then
                    Select Case tmpDateFrom.DayOfWeek
                        Case DayOfWeek.Monday
                            If Not view_Row("servprice_Monday") Then
                                MsgBox(CaltaVik.Globals.GetMessage(451), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, Me.Text)
                                Return True
                            End If
                        Case DayOfWeek.Tuesday
                            If Not view_Row("servprice_Tuesday") Then
                                MsgBox(CaltaVik.Globals.GetMessage(451), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, Me.Text)
                                Return True
                            End If
                        Case DayOfWeek.Wednesday
                            If Not view_Row("servprice_Wednesday") Then
                                MsgBox(CaltaVik.Globals.GetMessage(451), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, Me.Text)
                                Return True
                            End If
                        Case DayOfWeek.Thursday
                            If Not view_Row("servprice_Thursday") Then
                                MsgBox(CaltaVik.Globals.GetMessage(451), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, Me.Text)
                                Return True
                            End If
                        Case DayOfWeek.Friday
                            If Not view_Row("servprice_Friday") Then
                                MsgBox(CaltaVik.Globals.GetMessage(451), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, Me.Text)
                                Return True
                            End If
                        Case DayOfWeek.Saturday
                            If Not view_Row("servprice_Saturday") Then
                                MsgBox(CaltaVik.Globals.GetMessage(451), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, Me.Text)
                                Return True
                            End If
                        Case DayOfWeek.Sunday
                            If Not view_Row("servprice_Sunday") Then
                                MsgBox(CaltaVik.Globals.GetMessage(451), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, Me.Text)
                                Return True
                            End If
                    End Select
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Only a rule-1 service with a room type gets room rows: one row a night from the allotment
    ''' when the room type is handled by date, else a single row holding all its rooms. A per-person
    ''' service with a head-count id and a bed rule also gets one head-count row. The method only
    ''' adds rows, so a second call for the same detail adds a second set.
    ''' </summary>
    Private Sub SetAccomContToService(ByVal ProgServRow As ReservationDS.istProgramServiceRow, _
                                      ByVal ReservationService As ReservationDS.istReservationDetailRow)
        Dim SelectConts As DataTable
        If (ReservationService.resdet_accomroomtype_UniId > 0) And (ProgServRow.servrule_UniId = 1) Then
            If ProgServRow.accomroomtype_DateHandler Then
                If miteniaComm Is Nothing Then
                    ' Nights run from resdet_DateFrom up to but not including resdet_DateTo, and
                    ' accomcont_Free is the rooms left (Amount - Booked).
                    SelectConts = CaltaVik.Globals.ExecuteReader("SELECT " + _
                                                                      "accomcont_UniId, " + _
                                                                      "accomcont_Date, " + _
                                                                      "accomcont_Deleted, " + _
                                                                      "accomcont_IsRequest, " + _
                                                                      "accomcont_IsCont, " + _
                                                                      "accomcont_Amount - accomcont_Booked AS accomcont_Free, " + _
                                                                      "accomcont_DateGuarantee, " + _
                                                                      "accomcont_Guarantee " + _
                                                                      "FROM " + _
                                                                      "istAccomodationCont " + _
                                                                      "WHERE " + _
                                                                      "accomcont_SysActive = 1 " + _
                                                                      "AND accomcont_Date >= " & CaltaVik.Globals.Date2SqlStr(ReservationService.resdet_DateFrom) + _
                                                                      " AND accomcont_Date < " & CaltaVik.Globals.Date2SqlStr(ReservationService.resdet_DateTo) + _
                                                                      " AND accomcont_accomroomtype_UniId = " & ReservationService.resdet_accomroomtype_UniId.ToString, _
                                                                      Nothing, Nothing, False, Nothing, -1)
                Else
                    ' With miteniaComm set, the allotment rows come through it instead of a
                    ' direct query, keyed by trag_UniId_TO and the service's dates and room
                    ' type.
                    Dim outTable As New Hashtable()
                    outTable.Add("trag_UniId", Me.trag_UniId_TO)
                    outTable.Add("DateFrom", ReservationService.resdet_DateFrom)
                    outTable.Add("DateTo", ReservationService.resdet_DateTo)
                    outTable.Add("accomroomtype_UniId", ReservationService.resdet_accomroomtype_UniId)
                    Dim returnDS As DataSet = Me.miteniaComm.GetAccomCont(outTable)
                    ' An answer without that table ends the whole Sub, so the head-count row below
                    ' is not added either.
                    If Not returnDS.Tables.Contains("istAccomCont") Then Exit Sub
                    SelectConts = returnDS.Tables("istAccomCont")
                End If

                Dim contRow As DataRow
                For Each contRow In SelectConts.Rows
                    ResDetContRow = ReservationDS.istReservationDetailCont.NewistReservationDetailContRow()
                    ResDetContRow.resdetcont_accomcont_UniId = CInt(contRow.Item("accomcont_UniId"))
                    ' The night row carries rooms only; persons go on the separate head-count row
                    ' at the end.
                    ResDetContRow.resdetcont_HeadCount = 0
                    ResDetContRow.resdetcont_resdet_UniId = ReservationService.resdet_UniId
                    ResDetContRow.resdetcont_transcont_UniId = 0
                    ResDetContRow.resdetcont_transstage_UniId = 0
                    ResDetContRow.resdetcont_SysActive = True
                    ResDetContRow.accomroomtype_accom_UniId = ProgServRow.accom_UniId
                    ResDetContRow.accomroomtype_UniId = ProgServRow.accomroomtype_UniId
                    ResDetContRow.accomcont_Date = CDate(contRow.Item("accomcont_Date"))
                    ResDetContRow.resdetcont_Requested = 0

                    ' This branch is taken when the night allows both contingent and request, has
                    ' fewer free rooms than wanted, and either has no guarantee or a guarantee
                    ' date after the booking date. The free rooms are taken and the rest
                    ' requested, e.g. 3 rooms with 1 free give Amount 1 and Request 2.
                    If (contRow.Item("accomcont_IsCont") And contRow.Item("accomcont_IsRequest")) And _
                    (ReservationService.resdet_Room > contRow.Item("accomcont_Free")) And _
                    (Not contRow.Item("accomcont_Guarantee") OrElse _
                    (contRow.Item("accomcont_Guarantee") AndAlso contRow.Item("accomcont_DateGuarantee") > Reservation.ParentTableCM.Current("res_BookingDate"))) Then

                        ResDetContRow.resdetcont_Amount = CInt(contRow.Item("accomcont_Free"))
                        ResDetContRow.resdetcont_Request = CInt(ReservationService.resdet_Room - contRow.Item("accomcont_Free"))
                        ResDetContRow.accomcont_Deleted = CInt(contRow.Item("accomcont_Deleted"))
                    Else
                        ' Reached also by a night that allows requests but has enough free rooms:
                        ' all rooms come from the contingent.
                        If contRow.Item("accomcont_IsCont") And _
                        (Not contRow.Item("accomcont_Guarantee") OrElse _
                        (contRow.Item("accomcont_Guarantee") AndAlso contRow.Item("accomcont_DateGuarantee") > Reservation.ParentTableCM.Current("res_BookingDate"))) Then

                            ResDetContRow.resdetcont_Amount = ReservationService.resdet_Room
                            ResDetContRow.resdetcont_Request = 0
                            ResDetContRow.accomcont_Deleted = 0
                        Else
                            ' A request-only night, or one whose guarantee date is not after the
                            ' booking date, gets every room requested.
                            If contRow.Item("accomcont_IsRequest") Then
                                ResDetContRow.resdetcont_Amount = 0
                                ResDetContRow.resdetcont_Request = ReservationService.resdet_Room
                                ResDetContRow.accomcont_Deleted = CInt(contRow.Item("accomcont_Deleted"))
                            End If
                        End If
                    End If

                    ResDetContRow.accomroomtype_accom_UniId = ProgServRow.accom_UniId
                    ResDetContRow.city_Name_StageDeparture = ""
                    ResDetContRow.city_Name_StageArrival = ""
                    ResDetContRow.transline_Number = ""
                    ResDetContRow.headcount_Name = ""
                    ResDetContRow.accomroomtype_UniId = ProgServRow.accomroomtype_UniId
                    ReservationDS.istReservationDetailCont.Rows.Add(ResDetContRow)
                Next
            Else
                ' Without date handling there are no allotment nights: one row with allotment id 0
                ' holds all the detail's rooms.
                ResDetContRow = ReservationDS.istReservationDetailCont.NewistReservationDetailContRow()
                ResDetContRow.resdetcont_accomcont_UniId = 0
                ResDetContRow.resdetcont_Amount = ReservationService.resdet_Room
                ResDetContRow.resdetcont_HeadCount = 0
                ResDetContRow.resdetcont_resdet_UniId = ReservationService.resdet_UniId
                ResDetContRow.resdetcont_transcont_UniId = 0
                ResDetContRow.resdetcont_transstage_UniId = 0
                ResDetContRow.resdetcont_SysActive = True
                ResDetContRow.city_Name_StageDeparture = ""
                ResDetContRow.city_Name_StageArrival = ""
                ResDetContRow.transline_Number = ""
                ResDetContRow.headcount_Name = ""
                ResDetContRow.resdetcont_Requested = 0
                ResDetContRow.resdetcont_Request = 0
                ResDetContRow.accomcont_Deleted = 0
                ResDetContRow.accomroomtype_accom_UniId = 0
                ResDetContRow.accomroomtype_UniId = 0
                ReservationDS.istReservationDetailCont.Rows.Add(ResDetContRow)
            End If
        End If
        ' Independent of the room-type branch above: base, main-bed and extra-bed services priced
        ' per person get a row holding the detail's persons.
        If (ProgServRow.unittype_Person) And (ProgServRow.progserv_headcount_UniId > 0) And _
           ((ProgServRow.servrule_UniId = 1) Or (ProgServRow.servrule_MainBed = True) Or (ProgServRow.servrule_ExtraBed = True)) Then
            ResDetContRow = ReservationDS.istReservationDetailCont.NewistReservationDetailContRow()
            ResDetContRow.resdetcont_accomcont_UniId = 0
            ResDetContRow.resdetcont_Amount = 0
            ResDetContRow.resdetcont_HeadCount = ReservationService.resdet_Person
            ResDetContRow.resdetcont_resdet_UniId = ReservationService.resdet_UniId
            ResDetContRow.resdetcont_transcont_UniId = 0
            ResDetContRow.resdetcont_transstage_UniId = 0
            ResDetContRow.resdetcont_SysActive = True
            ResDetContRow.city_Name_StageDeparture = ""
            ResDetContRow.city_Name_StageArrival = ""
            ResDetContRow.transline_Number = ""
            ResDetContRow.headcount_Name = ""
            ResDetContRow.resdetcont_Requested = 0
            ResDetContRow.resdetcont_Request = 0
            ResDetContRow.accomcont_Deleted = 0
            ResDetContRow.accomroomtype_accom_UniId = 0
            ResDetContRow.accomroomtype_UniId = 0
            ' The head-count contingent is matched on the dates of the turn ResTurnCM currently
            ' points at, not the detail's own dates, so that turn has to be current when this
            ' runs.
            ResDetContRow.resdetcont_headcont_UniId = _
                CInt(CaltaVik.Globals.ExecuteScalar("SELECT headcont_UniId FROM istHeadCountCont WHERE " & _
                                              "headcont_DateFrom = " & CaltaVik.Globals.Date2SqlStr(ResTurnCM.Current("resturn_DateFrom")) & _
                                              " AND headcont_DateTo = " & CaltaVik.Globals.Date2SqlStr(ResTurnCM.Current("resturn_DateTo")) & _
                                              " AND headcont_headcount_UniId = " & ProgServRow.progserv_headcount_UniId.ToString, _
                                              Nothing, False))
            ReservationDS.istReservationDetailCont.Rows.Add(ResDetContRow)
        End If
    End Sub

    ''' <summary>
    ''' True when the programme service has a detail row, in any turn and not deleted (the row-state
    ''' filter leaves deleted rows out), with servrule_ChildCounter 1. False otherwise, including
    ''' when the service has no rows.
    ''' </summary>
    Private Function FindFirstChild(ByVal progserv_UniId As Integer) As Boolean
        Dim Child As New DataView(ReservationDS.istReservationDetail, "resdet_progserv_UniId = " & progserv_UniId.ToString, "", DataViewRowState.Unchanged Or DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        Dim ChildRow As DataRowView
        For Each ChildRow In Child
            If (ChildRow("servrule_ChildCounter") = 1) Then
                Return True
            End If
        Next

        Return False
    End Function

End Class
