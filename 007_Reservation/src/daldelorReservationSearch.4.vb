' Runs a multi-step booking search that advances each time the Next button is clicked, choosing
' its step by which panel is visible. On the first step it checks the organizer, reseller and
' program, then loads program services into istProgramService and switches to the accommodation
' panel. On the accommodation step it records the chosen accommodations as turns (istTurn,
' istAccom) and builds priced detail and contingent rows in ReservationDS. If ReservationCB is
' checked, it reserves transport contingents, rechecks the accommodation contingents and opens a
' reservation form filled from the collected data. Otherwise it searches for one more turn after
' the latest one. State is shared across clicks through the datasets and the TurnRow, AccomRow,
' ResDetContRow, ReservationFrm and ClientType members.
Imports CaltaVik.Globals
Imports CaltaVik.Enums
Imports CaltaVik.Structures
Imports Finance

Partial Public Class daldelorReservationSearch
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Each early Exit Sub leaves the panels as they were, so the user can correct the input and
    ''' click again to rerun the same step.
    ''' </summary>
    Private Sub NextBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextBTN.Click
        If SearchPNL.Visible Then
            ' A SelectedIndex of -1 means the combo has no selection. The check runs before any
            ' query, so nothing is loaded or cleared until an organizer is chosen.
            If Me.Search_Organizer_TechId.SelectedIndex = -1 Then
                MsgBox("Kérem állítsa be a szervezőt.", MsgBoxStyle.Exclamation, "Foglalás")
                Exit Sub
            End If

            ' The same check is made for the reseller, whose id is later used in the brokerage
            ' queries and when the reservation header is filled.
            If Me.Search_Reseller_TechId.SelectedIndex = -1 Then
                MsgBox("Kérem állítsa be az értékesítőt.", MsgBoxStyle.Exclamation, "Foglalás")
                Exit Sub
            End If

            ' No selection is rejected as the empty entry (0) is.
            If Search_Program_UniId.SelectedValue Is Nothing OrElse Search_Program_UniId.SelectedValue = 0 Then
                ' This case is reported through the ErrorProvider beside the combo, while the two
                ' checks above use a message box.
                ErrorProvider.SetError(Search_Program_UniId, "Kötelező kiválasztani")
                Exit Sub
            End If

            ' The table is emptied before the search, so results from an earlier search do not
            ' stay beside the new ones.
            ReservationSearchDS.istProgramService.Rows.Clear()
            ' The search runs from Search_DateFrom to that date plus the selected interval in
            ' days, so the 1st with an interval of 14 gives the 15th. HeadCount is adults plus
            ' children, with infants left out. The filter values are read from
            ' ParentTableCM.Current, not from the controls.
            AddAssistantView("EXEC GetService @DateFrom = " & Date2SqlStr(ParentTableCM.Current("Search_DateFrom")) & ", @DateTo = " & Date2SqlStr(DateAdd(DateInterval.Day, Search_DateInterval.SelectedValue, ParentTableCM.Current("Search_DateFrom"))) & ", @Organizer_TechId = " & ParentTableCM.Current("Search_Organizer_TechId").ToString & ", @Country_UniId = " & ParentTableCM.Current("Search_Country_UniId").ToString & ", @Region_UniId = " & ParentTableCM.Current("Search_Region_UniId").ToString & ", @City_UniId = " & ParentTableCM.Current("Search_City_UniId").ToString & ", @Program_UniId = " & ParentTableCM.Current("Search_Program_UniId").ToString & ", @Accom_UniId = " & ParentTableCM.Current("Search_Accom_UniId").ToString & ", @AccomCat_UniId = " & ParentTableCM.Current("Search_AccomCategory_UniId").ToString & ", @AccomType_UniId = " & ParentTableCM.Current("Search_AccomType_UniId").ToString & ", @TransType_UniId = " & ParentTableCM.Current("Search_TransType_UniId").ToString & ", @TransDirection_UniId = " & ParentTableCM.Current("Search_TransDirection_UniId").ToString & ", @HeadCount = " & (ParentTableCM.Current("Search_Adult") + ParentTableCM.Current("Search_Child")).ToString & ", @PriceInterval_UniId = " & ParentTableCM.Current("Search_PriceInterval_UniId").ToString, ReservationSearchDS.istProgramService, "", -1)

            ' Hiding SearchPNL and showing AccomodationPNL is what sends the next click into the
            ' ElseIf branch below.
            SearchModePNL.Visible = False
            SearchPNL.Visible = False
            InfoPNL.Visible = True
            AccomodationPNL.Visible = True
            ReservationCB.Visible = True
            MoreTurnCB.Visible = True
            ' Accepts the pending edits of the current search row inside the dataset, so the row
            ' no longer reports them as changes.
            CType(ParentView.Item(ParentTableCM.Position), DataRowView).Row.AcceptChanges()
            ' Calls the position-changed handler directly, with no sender or arguments, so its
            ' work runs once for the freshly loaded services.
            ProgServCM_PositionChanged(Nothing, Nothing)

        ElseIf AccomodationPNL.Visible Then
            Dim AccomServiceRow As DataRowView
            Dim ReservationDetailRow As ReservationDS.istReservationDetailRow
            Dim n As Short
            ' The loop index is a Short, so AccomServiceView must hold no more than 32767 rows.
            For n = 0 To AccomServiceView.Count - 1
                ' An accommodation already in the latest turn, from that turn's start (a retried
                ' step), is skipped. Otherwise it is attached to the most recent turn.
                If ReservationSearchDS.istAccom.Select("accom_UniId = " & AccomServiceView.Item(n).Item("accom_UniId").ToString & " AND accom_TurnNumber = " & TurnView.Count - 1).Length <= 0 OrElse AccomServiceView.Item(n).Item("servprice_DateFrom") <> TurnView.Item(TurnView.Count - 1).Item("turn_DateFrom") Then
                    ' A new turn is created only for the first row of the view, and its dates and
                    ' airport come from that row alone. If row 0 is skipped and a later row is
                    ' not, that later row is attached to the existing latest turn instead.
                    If n = 0 Then
                        TurnRow = ReservationSearchDS.istTurn.NewistTurnRow
                        TurnRow.turn_DateFrom = AccomServiceView.Item(n).Item("servprice_DateFrom")
                        TurnRow.turn_DateTo = AccomServiceView.Item(n).Item("servprice_DateTo")
                        TurnRow.turn_airport_UniId = AccomServiceView.Item(n).Item("accom_airport_UniId")
                        ' The number is taken from the row count before Add, so turns are numbered
                        ' 0, 1, 2 in the order they are created. The transport step relies on this
                        ' when it looks up turn_Number - 1.
                        TurnRow.turn_Number = ReservationSearchDS.istTurn.Rows.Count
                        ReservationSearchDS.istTurn.Rows.Add(TurnRow)
                    End If
                    AccomRow = ReservationSearchDS.istAccom.NewistAccomRow
                    AccomRow.accom_UniId = AccomServiceView.Item(n).Item("accom_UniId")
                    AccomRow.accom_HeadCount = AccomServiceView.Item(n).Item("HeadCount")
                    ' Rows.Count - 1 is the number of the turn just created, or of the latest one
                    ' if none was created in this pass.
                    AccomRow.accom_TurnNumber = ReservationSearchDS.istTurn.Rows.Count - 1
                    ReservationSearchDS.istAccom.Rows.Add(AccomRow)
                End If
            Next
            ' This stops only when no turn exists at all. On a later pass the earlier turns are
            ' still present, so an empty selection is not caught here.
            If ReservationSearchDS.istTurn.Count = 0 Then
                MsgBox("Kérem válasszon ki egy szállást!", MsgBoxStyle.Exclamation, "Foglalás keresés")
                Exit Sub
            End If

            ' Every selected accommodation must have exactly the latest turn's start and end
            ' dates. On a mismatch the step stops, but the turn and accommodation rows added above
            ' stay in ReservationSearchDS.
            For Each AccomServiceRow In AccomServiceView
                If AccomServiceRow.Item("servprice_DateFrom") <> TurnView.Item(TurnView.Count - 1).Item("turn_DateFrom") Or AccomServiceRow.Item("servprice_DateTo") <> TurnView.Item(TurnView.Count - 1).Item("turn_DateTo") Then
                    MsgBox("!", MsgBoxStyle.Exclamation, Me.Text)
                    Exit Sub
                End If
            Next

            ' Holds the base gross price for percent-priced services. It is overwritten on each
            ' percent-priced row and not reset between rows.
            Dim DatumkezdetiAr As Decimal = 0
            ' One reservation detail row is built for each chosen service and added to
            ' ReservationDS before the transport step looks for contingents.
            For Each ChoosedServiceRow As DataRowView In ChoosedServicesView
                ReservationDetailRow = ReservationDS.istReservationDetail.NewistReservationDetailRow
                ReservationDetailRow.resdet_Person = ChoosedServiceRow.Item("HeadCount")
                ReservationDetailRow.resdet_Amount = 1
                ' Unit flags are checked in the order night, day, trip, and if none is set the
                ' amount stays 1. The dates come from the latest turn, as the detail's own dates
                ' do. A stay from the 10th to the 17th counts 7 nights or 8 days.
                If ChoosedServiceRow.Item("unittype_Night") Then
                    ReservationDetailRow.resdet_Amount = DateDiff(DateInterval.Day, TurnView.Item(TurnView.Count - 1).Item("turn_DateFrom"), TurnView.Item(TurnView.Count - 1).Item("turn_DateTo"))
                ElseIf ChoosedServiceRow.Item("unittype_Day") Then
                    ReservationDetailRow.resdet_Amount = DateDiff(DateInterval.Day, TurnView.Item(TurnView.Count - 1).Item("turn_DateFrom"), TurnView.Item(TurnView.Count - 1).Item("turn_DateTo")) + 1
                ElseIf ChoosedServiceRow.Item("unittype_Trip") Then
                    ReservationDetailRow.resdet_Amount = 1
                End If
                ' This brokerage value is final unless the organizer check further down replaces
                ' it.
                ReservationDetailRow.resdet_Brokerage = ChoosedServiceRow.Item("servprice_Brokerage")
                ReservationDetailRow.resdet_Discount = 0
                ' The margin is scaled by units and persons, so a margin of 10 over 7 nights for 2
                ' persons gives 140.
                ReservationDetailRow.resdet_Margin = ChoosedServiceRow.Item("servprice_Margin") * ReservationDetailRow.resdet_Amount * ReservationDetailRow.resdet_Person
                ' A percent-priced service takes its base from the row of the same program service
                ' with servrule_UniId = 1, reduced by the percent. A base of 100 at 30 percent
                ' gives 70 per unit, and 7 nights for 2 persons gives a sum of 980. If no such
                ' base row exists, indexing the empty Select result with (0) raises an exception.
                If ChoosedServiceRow.Item("servprice_PricePercentBit") Then
                    DatumkezdetiAr = CDec(ReservationSearchDS.istProgramService.Select("servrule_UniId = 1 AND progserv_UniId = " & ChoosedServiceRow.Item("progserv_UniId").ToString)(0).Item("servprice_PriceGross"))
                    ReservationDetailRow.resdet_PriceGross = DatumkezdetiAr * (1 - (ChoosedServiceRow.Item("servprice_PricePercent") / 100))
                    ReservationDetailRow.resdet_PriceSum = DatumkezdetiAr * (1 - (ChoosedServiceRow.Item("servprice_PricePercent") / 100)) * ReservationDetailRow.resdet_Amount * ReservationDetailRow.resdet_Person
                    ' VAT is reduced by the same percent, but it starts from this row's own
                    ' servprice_PriceVAT, not from the base row's VAT.
                    ReservationDetailRow.resdet_PriceVAT = ChoosedServiceRow.Item("servprice_PriceVAT") * (1 - (ChoosedServiceRow.Item("servprice_PricePercent") / 100)) * ReservationDetailRow.resdet_Amount * ReservationDetailRow.resdet_Person
                Else
                    ' Without the percent flag, PriceGross stays a per-unit price, while PriceSum
                    ' and PriceVAT are multiplied by units and persons.
                    ReservationDetailRow.resdet_PriceGross = ChoosedServiceRow.Item("servprice_PriceGross")
                    ReservationDetailRow.resdet_PriceSum = ChoosedServiceRow.Item("servprice_PriceGross") * ReservationDetailRow.resdet_Amount * ReservationDetailRow.resdet_Person
                    ReservationDetailRow.resdet_PriceVAT = ChoosedServiceRow.Item("servprice_PriceVAT") * ReservationDetailRow.resdet_Amount * ReservationDetailRow.resdet_Person
                End If
                ReservationDetailRow.resdet_progserv_UniId = ChoosedServiceRow.Item("progserv_UniId")
                ReservationDetailRow.resdet_res_TechId = 0
                ReservationDetailRow.resdet_SysActive = True
                ReservationDetailRow.resdet_client_TechId = ChoosedServiceRow.Item("progserv_client_TechId")
                ReservationDetailRow.client_Name = ChoosedServiceRow.Item("client_Name")
                ' The accommodation id, name and code are kept only for servruletype 1 with a
                ' positive accommodation id; otherwise they are set to 0 and empty strings. IIf
                ' evaluates every argument, so accom_Name and accom_Code are read in every case.
                ReservationDetailRow.resdet_accom_UniId = IIf(ChoosedServiceRow.Item("servrule_servruletype_UniId") = 1 And ChoosedServiceRow.Item("accom_UniId") > 0, ChoosedServiceRow.Item("accom_UniId"), 0)
                ReservationDetailRow.accom_Name = IIf(ChoosedServiceRow.Item("servrule_servruletype_UniId") = 1 And ChoosedServiceRow.Item("accom_UniId") > 0, ChoosedServiceRow.Item("accom_Name"), "")
                ReservationDetailRow.accom_Code = IIf(ChoosedServiceRow.Item("servrule_servruletype_UniId") = 1 And ChoosedServiceRow.Item("accom_UniId") > 0, ChoosedServiceRow.Item("accom_Code"), "")
                ReservationDetailRow.resdet_realizeservice_TechId = ChoosedServiceRow.Item("progserv_realizeservice_TechId")
                ' Copies the key the new row holds before Add. The accommodation contingent rows
                ' below also use this key to link back to the detail.
                ReservationDetailRow.resdet_UniId_DataSet = ReservationDetailRow.resdet_UniId
                ReservationDetailRow.resdet_unittype_UniId = ChoosedServiceRow.Item("unittype_UniId")
                ' The transport group follows the same servruletype 1 rule. The transport step
                ' later uses this group id to choose its candidate lines.
                ReservationDetailRow.resdet_transgroup_UniId = IIf(ChoosedServiceRow.Item("servrule_servruletype_UniId") = 1 And ChoosedServiceRow.Item("progserv_transgroup_UniId") > 0, ChoosedServiceRow.Item("progserv_transgroup_UniId"), 0)
                ' Every detail gets the latest turn's dates, and the transport step finds its turn
                ' again by matching exactly these two dates.
                ReservationDetailRow.resdet_DateFrom = TurnView.Item(TurnView.Count - 1).Item("turn_DateFrom")
                ReservationDetailRow.resdet_DateTo = TurnView.Item(TurnView.Count - 1).Item("turn_DateTo")
                ' Rule 1 rows keep the plain service name. Any other rule appends " - " and the
                ' rule name, so the rows of one service can be told apart.
                If ChoosedServiceRow.Item("servrule_UniId") = 1 Then
                    ReservationDetailRow.resdet_Name = ChoosedServiceRow.Item("progserv_Name")
                Else
                    ReservationDetailRow.resdet_Name = ChoosedServiceRow.Item("progserv_Name") + " - " + ChoosedServiceRow.Item("servrule_Name")
                End If


                ' Brokerage is recomputed only when the chosen organizer equals the client
                ' returned for an active center's agency. The query does not depend on the service
                ' row, yet it runs once for each chosen service.
                If Search_Organizer_TechId.SelectedValue = ExecuteScalar("SELECT client_TechId FROM istCenter, istClient WHERE center_trag_UniId = client_trag_UniId AND client_SysActive = 1 AND center_SysActive = 1", Nothing, False) Then
                    ' A reseller counts as the center's own when its agency is a center agency or
                    ' has one as its parent, and for such a reseller the brokerage is 0.
                    If ExecuteScalar("SELECT COUNT(*) FROM istClient WHERE client_TechId = " & Search_Reseller_TechId.SelectedValue.ToString & " AND client_SysActive = 1 AND client_TechId IN (SELECT client_TechId FROM istClient, istTravelAgency WHERE client_trag_UniId = trag_UniId AND client_SysActive = 1 AND trag_SysActive = 1 AND (trag_trag_UniId IN (SELECT center_trag_UniId FROM istCenter WHERE center_SysActive = 1) OR trag_UniId IN (SELECT center_trag_UniId FROM istCenter WHERE center_SysActive = 1)))", Nothing, False) = 1 Then
                        ReservationDetailRow.resdet_Brokerage = 0
                    Else
                        ' A reseller-specific commission for the price's brokerage zone, when one
                        ' exists, replaces the price's own brokerage settings.
                        Dim BrokerageExceptionRate As Object = ExecuteScalar("SELECT brokzone_Comission FROM istBrokerageZone WHERE brokzone_SysActive = 1 AND brokzone_client_TechId = " & Search_Reseller_TechId.SelectedValue.ToString & " AND brokzone_brokzonename_UniId = " & ChoosedServiceRow.Item("servprice_brokzonename_UniId").ToString, Nothing, False)
                        If BrokerageExceptionRate Is Nothing Then
                            ' Without a zone rate, the brokerage is either a percent of PriceSum
                            ' or a fixed amount per person and unit, for example 5 × 2 persons × 7
                            ' nights = 70.
                            If ChoosedServiceRow.Item("servprice_brokeragepercentbit") Then
                                ReservationDetailRow.resdet_Brokerage = (ReservationDetailRow.resdet_PriceSum / 100) * ChoosedServiceRow.Item("servprice_brokeragepercent")
                            Else
                                ReservationDetailRow.resdet_Brokerage = ChoosedServiceRow.Item("servprice_brokerage") * ReservationDetailRow.resdet_Person * ReservationDetailRow.resdet_Amount
                            End If
                        Else
                            ' With a zone rate of 10 and a PriceSum of 980, the brokerage is 9.8 ×
                            ' 10 = 98.
                            ReservationDetailRow.resdet_Brokerage = Convert.ToDouble(ReservationDetailRow.resdet_PriceSum / 100) * CDbl(BrokerageExceptionRate)
                        End If
                    End If
                End If

                ' The row is added only after all its fields are set, and its resdet_UniId is read
                ' again by the contingent rows below.
                ReservationDS.istReservationDetail.Rows.Add(ReservationDetailRow)

                ' AndAlso makes sure the room type is not DBNull before it is compared. The outer
                ' And evaluates both of its sides in any case.
                If (Not IsDBNull(ChoosedServiceRow.Item("accomroomtype_UniId")) AndAlso ChoosedServiceRow.Item("accomroomtype_UniId") > 0) And ChoosedServiceRow.Item("servrule_servruletype_UniId") = 1 Then
                    Dim AccomContRow As DataRow
                    ' One contingent row is added for each daily contingent from DateFrom up to,
                    ' but not including, DateTo. With one contingent per day, a stay from the 10th
                    ' to the 17th adds seven rows, one for each night.
                    For Each AccomContRow In ExecuteReader("SELECT accomcont_UniId FROM istAccomodationCont WHERE accomcont_SysActive = 1 AND accomcont_Date >= " & Date2SqlStr(ChoosedServiceRow.Item("servprice_DateFrom")) & " AND accomcont_Date < " & Date2SqlStr(ChoosedServiceRow.Item("servprice_DateTo")) & " AND accomcont_accomroomtype_UniId = " & ChoosedServiceRow.Item("accomroomtype_UniId").ToString, Nothing, Nothing, False, Nothing, -1).Rows
                        ResDetContRow = ReservationDS.istReservationDetailCont.NewistReservationDetailContRow
                        ResDetContRow.resdetcont_accomcont_UniId = AccomContRow(0)
                        ' An accommodation contingent carries the chosen row's Amount and a head
                        ' count of 0, with both transport ids set to 0. The checks further down
                        ' pick out these rows because their accommodation contingent id is above
                        ' 0.
                        ResDetContRow.resdetcont_Amount = ChoosedServiceRow.Item("Amount")
                        ResDetContRow.resdetcont_HeadCount = 0
                        ResDetContRow.resdetcont_resdet_UniId = ReservationDetailRow.Item("resdet_UniId")
                        ResDetContRow.resdetcont_transcont_UniId = 0
                        ResDetContRow.resdetcont_transstage_UniId = 0
                        ResDetContRow.resdetcont_SysActive = True
                        ReservationDS.istReservationDetailCont.Rows.Add(ResDetContRow)
                    Next
                End If
            Next

            ' When checked, this click finishes the booking. When unchecked, the Else branch
            ' searches for a further turn, and the detail rows built in this pass stay in
            ' ReservationDS.
            If ReservationCB.Checked Then
                Dim ElozoAirportDeparture As Integer = 0
                Dim AirportArrival As Integer = 0
                For Each TransportRow As DataRowView In TransportView
                    ' The turn is found by the detail's exact start and end dates, and (0)
                    ' requires that one such turn exists.
                    Dim TransportTurnRow As ReservationSearchDS.istTurnRow = CType(ReservationSearchDS.istTurn.Select("turn_DateFrom = " & Date2SqlStr(TransportRow.Item("resdet_DateFrom")) & " AND turn_DateTo = " & Date2SqlStr(TransportRow.Item("resdet_DateTo")))(0), ReservationSearchDS.istTurnRow)
                    AirportArrival = TransportTurnRow.turn_airport_UniId
                    ' Turn 0 departs from the fixed airport id used here. Each later turn departs
                    ' from the airport stored on the turn before it, so a trip links its airports
                    ' in turn order.
                    If TransportTurnRow.turn_Number = 0 Then
                        ElozoAirportDeparture = 12147
                    Else
                        ElozoAirportDeparture = CType(ReservationSearchDS.istTurn.Select("turn_Number = " & TransportTurnRow.turn_Number - 1)(0).Item("turn_airport_UniId"), Integer)
                    End If

                    ReservationSearchDS.isvTransportStage.Rows.Clear()
                    ' The candidate stages belong to the detail's transport group, depart on the
                    ' detail's start day (from that date up to the next day) and link the two
                    ' airports. They are sorted by translinegroup_Number.
                    AddAssistantView("SELECT transcont_UniId, transstage_UniId, transline_UniId FROM isvTransportStage, istTransportLineGroup, istTransportGroup WHERE transline_UniId = translinegroup_transline_UniId AND translinegroup_transgroup_UniId = transgroup_UniId AND transgroup_SysActive = 1 AND translinegroup_SysActive = 1 AND transgroup_UniId = " & TransportRow.Item("resdet_transgroup_UniId").ToString & " AND transcont_DateTimeFrom >= " & Date2SqlStr(TransportRow.Item("resdet_DateFrom")) & " AND transcont_DateTimeFrom < " & Date2SqlStr(DateAdd(DateInterval.Day, 1, TransportRow.Item("resdet_DateFrom"))) & " AND airport_UniId_Departure = " & ElozoAirportDeparture.ToString & " AND airport_UniId_Arrival = " & AirportArrival.ToString & " ORDER BY translinegroup_Number", ReservationSearchDS.isvTransportStage, "", -1)
                    For Each TransContRow As DataRow In ReservationSearchDS.isvTransportStage.Rows
                        ' Only the first candidate stage in translinegroup_Number order is tried.
                        ' If CheckTransCont accepts it for adults plus children, one transport
                        ' contingent row is added and the loop ends. If it refuses, the whole step
                        ' stops, clearing both detail tables so the next click rebuilds them, and
                        ' later candidates are never tried. With no candidates at all,
                        ' nothing is added and no message is shown.
                        If ExecuteScalar("SELECT [dbo].[CheckTransCont](" & (ParentTableCM.Current.Item("search_Adult") + ParentTableCM.Current.Item("search_Child")).ToString & ", " & TransContRow("transstage_UniId").ToString & ", " & TransContRow("transcont_UniId").ToString & ")", Nothing, False) Then
                            ResDetContRow = ReservationDS.istReservationDetailCont.NewistReservationDetailContRow
                            ResDetContRow.resdetcont_accomcont_UniId = 0
                            ResDetContRow.resdetcont_Amount = 0
                            ResDetContRow.resdetcont_HeadCount = TransportRow.Item("resdet_Person")
                            ResDetContRow.resdetcont_resdet_UniId = TransportRow.Item("resdet_UniId")
                            ResDetContRow.resdetcont_transcont_UniId = TransContRow.Item("transcont_UniId")
                            ResDetContRow.resdetcont_transstage_UniId = TransContRow.Item("transstage_UniId")
                            ResDetContRow.resdetcont_SysActive = True
                            ReservationDS.istReservationDetailCont.Rows.Add(ResDetContRow)
                            Exit For
                        Else
                            MsgBox("Nincs elég kontingens!")
                            Me.ReservationDS.istReservationDetail.Rows.Clear()
                            Me.ReservationDS.istReservationDetailCont.Rows.Clear()
                            Exit Sub
                        End If
                    Next
                    ' Only for the last turn, a return leg is also sought. It departs on the
                    ' detail's end day from this turn's airport, arrives at the same fixed id, and
                    ' is chosen with the same first-candidate rule as the outbound leg.
                    If TransportTurnRow.turn_Number = ReservationSearchDS.istTurn.Rows.Count - 1 Then
                        ElozoAirportDeparture = AirportArrival
                        AirportArrival = 12147
                        ReservationSearchDS.isvTransportStage.Rows.Clear()
                        AddAssistantView("SELECT transcont_UniId, transstage_UniId, transline_UniId FROM isvTransportStage, istTransportLineGroup, istTransportGroup WHERE transline_UniId = translinegroup_transline_UniId AND translinegroup_transgroup_UniId = transgroup_UniId AND transgroup_SysActive = 1 AND translinegroup_SysActive = 1 AND transgroup_UniId = " & TransportRow.Item("resdet_transgroup_UniId").ToString & " AND transcont_DateTimeFrom >= " & Date2SqlStr(TransportRow.Item("resdet_DateTo")) & " AND transcont_DateTimeFrom < " & Date2SqlStr(DateAdd(DateInterval.Day, 1, TransportRow.Item("resdet_DateTo"))) & " AND airport_UniId_Departure = " & ElozoAirportDeparture.ToString & " AND airport_UniId_Arrival = " & AirportArrival.ToString & " ORDER BY translinegroup_Number", ReservationSearchDS.isvTransportStage, "", -1)
                        For Each TransContRow As DataRow In ReservationSearchDS.isvTransportStage.Rows
                            If ExecuteScalar("SELECT [dbo].[CheckTransCont](" & (ParentTableCM.Current.Item("search_Adult") + ParentTableCM.Current.Item("search_Child")).ToString & ", " & TransContRow("transstage_UniId").ToString & ", " & TransContRow("transcont_UniId").ToString & ")", Nothing, False) Then
                                ResDetContRow = ReservationDS.istReservationDetailCont.NewistReservationDetailContRow
                                ResDetContRow.resdetcont_accomcont_UniId = 0
                                ResDetContRow.resdetcont_Amount = 0
                                ResDetContRow.resdetcont_HeadCount = TransportRow.Item("resdet_Person")
                                ResDetContRow.resdetcont_resdet_UniId = TransportRow.Item("resdet_UniId")
                                ResDetContRow.resdetcont_transcont_UniId = TransContRow.Item("transcont_UniId")
                                ResDetContRow.resdetcont_transstage_UniId = TransContRow.Item("transstage_UniId")
                                ResDetContRow.resdetcont_SysActive = True
                                ReservationDS.istReservationDetailCont.Rows.Add(ResDetContRow)
                                Exit For
                            Else
                                MsgBox("Nincs elég kontingens!")
                                Me.ReservationDS.istReservationDetail.Rows.Clear()
                                Me.ReservationDS.istReservationDetailCont.Rows.Clear()
                                Exit Sub
                            End If
                        Next
                    End If
                Next

                ' This check runs only on the finishing path, after transport contingents have
                ' been added.
                If ReservationDetailView.Count = 0 Then
                    MsgBox("Nincs megadva szolgáltatás!", MsgBoxStyle.OkOnly, "Foglalás")
                    Exit Sub
                End If

                Dim CheckContRow As ReservationDS.istReservationDetailContRow
                ' Each accommodation contingent is checked against the database in order: whether
                ' it is active, whether its guarantee has not expired (a null guarantee date
                ' passes), and whether it is not full (amount above booked). The first failure
                ' clears both detail tables and stops.
                For Each CheckContRow In ReservationDS.istReservationDetailCont.Rows
                    If CheckContRow.resdetcont_accomcont_UniId > 0 Then
                        If ExecuteScalar("SELECT COUNT(*) FROM istAccomodationCont WHERE accomcont_SysActive = 1 AND accomcont_Active = 1 AND accomcont_UniId = " & CheckContRow.resdetcont_accomcont_UniId.ToString, Nothing, False) = 0 Then
                            MsgBox("A kiválasztott kontingens nem aktív.", MsgBoxStyle.Exclamation, "Foglalás")
                            Me.ReservationDS.istReservationDetail.Rows.Clear()
                            Me.ReservationDS.istReservationDetailCont.Rows.Clear()
                            Exit Sub
                        End If
                        If ExecuteScalar("SELECT COUNT(*) FROM istAccomodationCont WHERE accomcont_SysActive = 1 AND (accomcont_DateGuarantee >= GETDATE() OR accomcont_DateGuarantee IS null) AND accomcont_UniId = " & CheckContRow.resdetcont_accomcont_UniId.ToString, Nothing, False) = 0 Then
                            MsgBox("A kiválasztott kontingensnél lejárt a garancia.", MsgBoxStyle.Exclamation, "Foglalás")
                            Me.ReservationDS.istReservationDetail.Rows.Clear()
                            Me.ReservationDS.istReservationDetailCont.Rows.Clear()
                            Exit Sub
                        End If
                        If ExecuteScalar("SELECT COUNT(*) FROM istAccomodationCont WHERE accomcont_SysActive = 1 AND accomcont_Amount > accomcont_Booked AND accomcont_UniId = " & CheckContRow.resdetcont_accomcont_UniId.ToString, Nothing, False) = 0 Then
                            MsgBox("A kiválasztott kontingens megtelt.", MsgBoxStyle.Exclamation, "Foglalás")
                            Me.ReservationDS.istReservationDetail.Rows.Clear()
                            Me.ReservationDS.istReservationDetailCont.Rows.Clear()
                            Exit Sub
                        End If
                    End If
                Next

                ' The header fields below are written into ParentTableCM.Current of the new form
                ' after this navigator event, so they land on whichever row that event leaves
                ' current.
                ReservationFrm = New daldelorReservation(1)
                MdiParent.FormBirth(ReservationFrm, Me)
                ReservationFrm.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.PositionChanged, CaltaVik.Enums.NavigatorButtons.MoveNext))

                Dim ProgramRow As DataRow
                ' Rows(0) needs the program and its program type to be active, or no row comes
                ' back.
                ProgramRow = ExecuteReader("SELECT prog_catalog_UniId, progtype_Code, prog_Code FROM istProgram, istProgramType WHERE prog_SysActive = 1 AND progtype_SysActive = 1 AND prog_progtype_UniId = progtype_UniId AND prog_UniId = " & Search_Program_UniId.SelectedValue.ToString, Nothing, Nothing, False, Nothing, -1).Rows(0)
                With ReservationFrm.ParentTableCM
                    .Current("res_Adult") = Search_Adult.Value
                    .Current("res_Child") = Search_Child.Value
                    .Current("res_Infant") = Search_Infant.Value
                    ' The flags are tested in the order agent, consignee, mixed, and each later
                    ' one overwrites the value, so mixed wins over the other two. ClientType is
                    ' not reset here, so when no flag is set it keeps its earlier value.
                    Dim ClientRow As ReservationSearchDS.istClientRow = CType(ReservationSearchDS.istClient.Select("client_TechId = " & Search_Reseller_TechId.SelectedValue.ToString)(0), ReservationSearchDS.istClientRow)
                    If ClientRow.client_ResellerAgent Then
                        ClientType = 1 '1 = ügynök, 2 = viszonteladó, 3 = vegyes
                    End If
                    If ClientRow.client_ResellerConsignee Then
                        ClientType = 2 '1 = ügynök, 2 = viszonteladó, 3 = vegyes
                    End If
                    If ClientRow.client_ResellerMixed Then
                        ClientType = 3 '1 = ügynök, 2 = viszonteladó, 3 = vegyes
                    End If
                    Select Case ClientType
                        Case 1 : .Current("res_ResellerAgent") = 1
                        Case 2 : .Current("res_ResellerConsignee") = 1
                        Case 3
                            ' For a mixed reseller the user chooses the role, and the default
                            ' button is No, which records the reseller as consignee.
                            If MsgBox("A foglalást a viszonteladó ügynökként végzi?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Foglalás") = MsgBoxResult.Yes Then
                                .Current("res_ResellerAgent") = 1
                            Else
                                .Current("res_ResellerConsignee") = 1
                            End If
                    End Select
                    .Current("res_client_TechId_Sales") = Search_Reseller_TechId.SelectedValue
                    .Current("res_client_TechId_TourOperator") = Search_Organizer_TechId.SelectedValue
                    .Current("res_program_UniId") = Search_Program_UniId.SelectedValue
                    .Current("res_catalog_UniId") = ProgramRow("prog_catalog_UniId")
                    .Current("res_resstat_UniId") = 2
                    ' Both dates are two days after the booking date already on the new form's
                    ' row, so a booking on the 3rd gives the 5th.
                    .Current("res_ConditionalDate") = ReservationFrm.ParentTableCM.Current.Item("res_BookingDate").AddDays(2)
                    .Current("res_DeadlineDate") = ReservationFrm.ParentTableCM.Current.Item("res_BookingDate").AddDays(2)
                    .Current("res_curr_UniId") = 1
                    ' The reservation runs from the first turn's start to the last turn's end, so
                    ' it covers every turn collected across clicks.
                    .Current("res_DateFrom") = TurnView.Item(0).Item("turn_DateFrom")
                    .Current("res_DateTo") = TurnView.Item(TurnView.Count - 1).Item("turn_DateTo")
                End With

                ' The options are applied in table row order. The organizer option assigns rather
                ' than appends, so any segment built before it is discarded. The other options
                ' append, each ending in a dash except the travel-end date.
                For Each PositionNumberOptionRow As DataRow In ReservationSearchDS.istPositionNumberOption.Rows
                    Select Case PositionNumberOptionRow.Item("posnumop_Name")
                        Case "Szervező"
                            ReservationFrm.ParentTableCM.Current.Item("res_PositionNumber") = ReservationSearchDS.istClient.Select("client_TechId = " & Search_Organizer_TechId.SelectedValue.ToString)(0).Item("trag_UID") + "-"
                        Case "Katalógus"
                            ReservationFrm.ParentTableCM.Current.Item("res_PositionNumber") += ExecuteScalar("SELECT catalog_Code FROM istCatalog WHERE catalog_UniId = " & ReservationFrm.ParentTableCM.Current.Item("res_catalog_UniId").ToString, Nothing, False) + "-"
                        Case "Program"
                            ReservationFrm.ParentTableCM.Current.Item("res_PositionNumber") += ProgramRow("prog_Code") + "-"
                        Case "Utazás kezdete"
                            ' Dates are written as two-digit year, month and day, with single
                            ' digits padded by a leading "0", so month 3 and day 5 give "0305".
                            ReservationFrm.ParentTableCM.Current.Item("res_PositionNumber") += ReservationFrm.ParentTableCM.Current.Item("res_DateFrom").Year.ToString.Substring(2, 2)
                            ReservationFrm.ParentTableCM.Current.Item("res_PositionNumber") += IIf(ReservationFrm.ParentTableCM.Current.Item("res_DateFrom").Month.ToString.Length = 1, "0", "") + ReservationFrm.ParentTableCM.Current.Item("res_DateFrom").Month.ToString
                            ReservationFrm.ParentTableCM.Current.Item("res_PositionNumber") += IIf(ReservationFrm.ParentTableCM.Current.Item("res_DateFrom").Day.ToString.Length = 1, "0", "") + ReservationFrm.ParentTableCM.Current.Item("res_DateFrom").Day.ToString + "-"
                        Case "Utazás vége"
                            ReservationFrm.ParentTableCM.Current.Item("res_PositionNumber") += ReservationFrm.ParentTableCM.Current.Item("res_DateTo").Year.ToString.Substring(2, 2)
                            ReservationFrm.ParentTableCM.Current.Item("res_PositionNumber") += IIf(ReservationFrm.ParentTableCM.Current.Item("res_DateTo").Month.ToString.Length = 1, "0", "") + ReservationFrm.ParentTableCM.Current.Item("res_DateTo").Month.ToString
                            ReservationFrm.ParentTableCM.Current.Item("res_PositionNumber") += IIf(ReservationFrm.ParentTableCM.Current.Item("res_DateTo").Day.ToString.Length = 1, "0", "") + ReservationFrm.ParentTableCM.Current.Item("res_DateTo").Day.ToString
                    End Select
                Next

                ' Details and contingents are copied into the new form's dataset, and this form's
                ' own tables keep their rows.
                For Each ReservationDetailRow In ReservationDS.istReservationDetail.Rows
                    ReservationFrm.ReservationDS.istReservationDetail.ImportRow(ReservationDetailRow)
                Next
                For Each ReservationDetailContRow As DataRow In ReservationDS.istReservationDetailCont.Rows
                    ReservationFrm.ReservationDS.istReservationDetailCont.ImportRow(ReservationDetailContRow)
                Next

                ' These run after the header is filled and all rows are imported, so the days and
                ' prices are computed over the complete reservation.
                ReservationFrm.ParentTableCM.Refresh()
                ReservationFrm.CountResDays()
                ReservationFrm.SumPrice()
                ReservationFrm.SetPrices()

            Else
                ' Checking the box makes the following click finish the booking unless the user
                ' unchecks it again. The program services are cleared before the next turn's
                ' search.
                ReservationCB.Checked = True
                ReservationSearchDS.istProgramService.Rows.Clear()
                ' The next search starts where the last turn ends and runs for the last turn's
                ' length in days; for example, a 7-day turn from day 1 to day 8 gives day 8 to 15.
                AddAssistantView("EXEC GetService @DateFrom = " & Date2SqlStr(TurnView.Item(TurnView.Count - 1).Item("turn_DateTo")) & ", @DateTo = " & Date2SqlStr(DateAdd(DateInterval.Day, DateDiff(DateInterval.Day, TurnView.Item(TurnView.Count - 1).Item("turn_DateFrom"), TurnView.Item(TurnView.Count - 1).Item("turn_DateTo")), TurnView.Item(TurnView.Count - 1).Item("turn_DateTo"))) & ", @Organizer_TechId = " & ParentTableCM.Current("Search_Organizer_TechId").ToString & ", @Country_UniId = " & ParentTableCM.Current("Search_Country_UniId").ToString & ", @Region_UniId = " & ParentTableCM.Current("Search_Region_UniId").ToString & ", @City_UniId = " & ParentTableCM.Current("Search_City_UniId").ToString & ", @Program_UniId = " & ParentTableCM.Current("Search_Program_UniId").ToString & ", @Accom_UniId = " & ParentTableCM.Current("Search_Accom_UniId").ToString & ", @AccomCat_UniId = " & ParentTableCM.Current("Search_AccomCategory_UniId").ToString & ", @AccomType_UniId = " & ParentTableCM.Current("Search_AccomType_UniId").ToString & ", @TransType_UniId = " & ParentTableCM.Current("Search_TransType_UniId").ToString & ", @TransDirection_UniId = " & ParentTableCM.Current("Search_TransDirection_UniId").ToString & ", @HeadCount = " & (ParentTableCM.Current("Search_Adult") + ParentTableCM.Current("Search_Child")).ToString & ", @PriceInterval_UniId = " & ParentTableCM.Current("Search_PriceInterval_UniId").ToString, ReservationSearchDS.istProgramService, "", -1)
            End If
        End If
    End Sub

End Class
