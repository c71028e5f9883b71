' Turns the price rules of a reservation's program services into priced rows in ReservationFrm's
' istReservationDetail table. SetCurrentService first gathers the distinct services in a service
' table. For each one it walks the service's price rules grouped by rule type, and adds a row for
' every rule that matches the room contingent, birth dates and head counts. It then loads that
' service's required dependent services from the database and calls itself on them, passing along
' the head counts left over. Age-specific rows use up head count that a later base-price row would
' otherwise bill, so the order of rule processing matters.
Imports Base.Forms
Imports Insurance.Forms
Imports Base.DbContext
Imports Finance
Imports Base.DS
Imports CaltaVik
Imports System.Windows.Forms
Imports Reservation.ReservationDS
Imports System.Runtime.InteropServices
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class daldelorReservationBooking
    Inherits CaltaVik.DataForm


#Region " SetCurrentService "
    ''' <summary>
    ''' The contingent id selects the room contingent whose beds, amount and room type drive
    ''' matching and person counts; zero means no contingent. When IsAccomodation is True, both
    ''' head-count parameters are recomputed from the contingent. Otherwise the caller's values are
    ''' used, which is how a recursive call inherits what its parent left.
    ''' </summary>
    Private Sub SetCurrentService(ByVal accomcont_UniId As Integer, _
                                   ByVal transcont_UniId_There As Integer, _
                                   ByVal transcont_UniId_Back As Integer, _
                                   ByVal ServiceTable As ReservationBookingDS.istServiceDataTable, _
                                   ByVal IsAccomodation As Boolean, _
                                   Optional ByVal Accom_HeadCount As Int16 = 0, _
                                   Optional ByVal AccomContRow_HeadCount As Int16 = 0)



        ' Distinct service ids in first-seen order. The array grows by one slot each time an
        ' unseen id turns up, so rows A, B, A give {A, B}.
        Dim ProgServIds() As Integer = Nothing


        For Each sBackRow As ReservationBookingDS.istServiceRow In ServiceTable.Rows
            If ProgServIds Is Nothing Then
                ReDim ProgServIds(0)
                ProgServIds(0) = sBackRow.progserv_UniId
            Else
                ' Duplicates are skipped, so each service is priced once even though the table
                ' holds one row per price rule.
                If Array.IndexOf(ProgServIds, sBackRow.progserv_UniId) = -1 Then
                    ReDim Preserve ProgServIds(ProgServIds.Length)
                    ProgServIds(ProgServIds.Length - 1) = sBackRow.progserv_UniId
                End If
            End If
        Next

        ' An empty table stops here, which is also what ends the recursion below once no dependent
        ' services come back.
        If ProgServIds Is Nothing Then Exit Sub

        For Each ProgServId As Integer In ProgServIds

            Dim PriceRow As ReservationBookingDS.istServiceRow

            ' The base price row (rule 1) of this service. Percentage-based rows in rule types 2
            ' and 3 scale its prices instead of their own. It is Nothing when the service has no
            ' rule-1 price.
            Dim PriceRows() As DataRow = ServiceTable.Select("progserv_UniId = " & ProgServId.ToString & " AND servprice_servrule_UniId = 1")
            If PriceRows.Length > 0 Then PriceRow = CType(PriceRows(0), ReservationBookingDS.istServiceRow) Else PriceRow = Nothing

            ' SERVICESTABLE KÉNT ESETBEN IS UTOLSÓ SOR DEFAULT VIEWJA LEHET IS

            Dim servDV As New DataView(ServiceTable)
            Dim servRuleRow As ReservationBookingDS.istServiceRuleRow

            ' Counts child-discount rows already added for this service. It starts at zero for
            ' every service and only rises in rule type 3, where it lets a rule with ChildCounter
            ' n match only after n-1 earlier child rows.
            Dim ChildCounter As Short = 0


            ' Reset to zero for each service, so a count from the previous service never leaks
            ' into this one.
            Dim BirthDateCounter As Integer = 0

            Dim RoomCont As ReservationBookingDS.istAccomodationContRow
            ' Select(...)(0) throws if the id is not among the loaded contingents, so a nonzero id
            ' must be present in istAccomodationCont.
            If accomcont_UniId <> 0 Then
                RoomCont = CType(Me.ReservationBookingDS.istAccomodationCont.Select("accomcont_UniId = " & accomcont_UniId.ToString)(0), ReservationBookingDS.istAccomodationContRow)

            End If
            ' Accommodation calls restart both counts at Adult + Child of the contingent for every
            ' service. For example, 2 adults and 1 child give 3, which later age rows can reduce.
            If IsAccomodation Then
                Accom_HeadCount = RoomCont.Adult + RoomCont.Child
                AccomContRow_HeadCount = RoomCont.Adult + RoomCont.Child
            End If
            ' Rule types 1 to 5 are filtered in turn, but only types 1, 2 and 3 have a Case below,
            ' so rows of types 4 and 5 add nothing.
            For ServRuHeadCount As Short = 1 To 5

                servDV.RowFilter = "progserv_UniId = " & ProgServId.ToString & " AND servrule_servruletype_UniId = " & ServRuHeadCount.ToString
                If ServRuHeadCount = 1 Then
                    ' Descending rule ids put rule 1 after the others whenever every other rule id
                    ' is higher. Age rows then subtract their persons from Accom_HeadCount before
                    ' the rule-1 row bills the remainder.
                    servDV.Sort = "servprice_servrule_UniId DESC"
                Else
                    servDV.Sort = ""
                End If
                For i As Short = 0 To servDV.Count - 1

                    ' The rule definition must already be loaded in istServiceRule, or indexing
                    ' the empty Select result throws.
                    servRuleRow = CType(ReservationBookingDS.istServiceRule.Select("servrule_UniId = " & servDV(i)("servprice_servrule_UniId").ToString)(0), ReservationBookingDS.istServiceRuleRow)

                    ' Counts the birth dates for this room type whose year value falls in
                    ' [AgeFrom, AgeTo). Rule 1, or a service without a contingent, skips the
                    ' count and keeps the previous value.
                    If servRuleRow.servrule_UniId <> 1 AndAlso accomcont_UniId <> 0 Then BirthDateCounter = ReservationBookingDS.BirthDate.Select("birthdate_Year >= " & servRuleRow.servrule_AgeFrom.ToString & " AND birthdate_Year < " & servRuleRow.servrule_AgeTo.ToString & " AND birthdate_accomroomtype_UniId = " & Me.ReservationBookingDS.istAccomodationCont.Select("accomcont_UniId = " & accomcont_UniId.ToString)(0).Item("accomroomtype_UniId").ToString).Length
                    Select Case ServRuHeadCount
                        Case 1
                            ' Rule 1 always matches. Any other rule needs at least one birth date
                            ' in its age band, and its extra-bed or main-bed flag must equal
                            ' whether HeadCount exceeds the room's beds. It also needs AdultNumber
                            ' no greater than Adults.Value. Its ChildCounter must be either zero
                            ' or exactly one more than the rows counted so far. With ChildCounter
                            ' 0 the last test is False = False, so it passes.
                            If servRuleRow.servrule_UniId = 1 OrElse ((BirthDateCounter > 0) AndAlso ((servRuleRow.servrule_ExtraBed = ((RoomCont("accomroomtype_ExtraBed") > 0) And (HeadCount > RoomCont("accomroomtype_Bed")))) Or (servRuleRow.servrule_MainBed = (HeadCount > RoomCont("accomroomtype_Bed")))) And servRuleRow.servrule_AdultNumber <= Adults.Value And ((servRuleRow.servrule_ChildCounter > 0) = (servRuleRow.servrule_ChildCounter = ChildCounter + 1))) Then
                                Dim tmpPriceRow As ReservationDS.istReservationDetailRow = ReservationFrm.ReservationDS.istReservationDetail.NewistReservationDetailRow
                                tmpPriceRow.resdet_Discount = 0
                                tmpPriceRow.resdet_unittype_UniId = servDV(i)("unittype_UniId")
                                ' Per-unit prices are billed per room (accomcont_Amount) for
                                ' accommodation and per HeadCount otherwise, whatever the rule.
                                If CType(servDV(i)("unittype_Unit"), Boolean) Then
                                    If IsAccomodation Then
                                        tmpPriceRow.resdet_Person = RoomCont.accomcont_Amount
                                    Else
                                        tmpPriceRow.resdet_Person = HeadCount
                                    End If
                                Else
                                    If accomcont_UniId <> 0 Then
                                        ' Age rules with a contingent bill the matching birth
                                        ' dates, capped by ChildNumber, where 0 means no cap.
                                        ' Three matching births with ChildNumber 2 give 2 persons;
                                        ' with ChildNumber 0 they give 3.
                                        If ServRuHeadCount = 1 And servRuleRow.servrule_UniId <> 1 Then
                                            tmpPriceRow.resdet_Person = IIf(BirthDateCounter < servRuleRow.servrule_ChildNumber Or servRuleRow.servrule_ChildNumber = 0, BirthDateCounter, servRuleRow.servrule_ChildNumber)
                                            ' Billed persons leave the pool that the later rule-1
                                            ' row charges. Accom_HeadCount 3 minus 1 child row
                                            ' leaves 2 for the base price.
                                            Accom_HeadCount -= IIf(BirthDateCounter < servRuleRow.servrule_ChildNumber Or servRuleRow.servrule_ChildNumber = 0, BirthDateCounter, servRuleRow.servrule_ChildNumber)
                                        ElseIf servRuleRow.servrule_UniId = 1 And IsAccomodation Then
                                            tmpPriceRow.resdet_Person = Accom_HeadCount
                                        Else
                                            ' Other rows with a contingent bill the full Adult +
                                            ' Child count, not the reduced one.
                                            tmpPriceRow.resdet_Person = AccomContRow_HeadCount
                                        End If
                                    Else
                                        tmpPriceRow.resdet_Person = HeadCount
                                    End If
                                End If
                                tmpPriceRow.resdet_Amount = 1
                                ' Night pricing bills the days between the reservation dates, so
                                ' from the 10th to the 14th gives 4. Day pricing adds one, giving
                                ' 5. Trip pricing counts active contingents of the same room type
                                ' that lie inside both the price validity and the two date edits.
                                ' If no flag is set, the amount stays 1.
                                If CType(servDV(i)("unittype_Night"), Boolean) = True Then
                                    tmpPriceRow.resdet_Amount = CInt(DateDiff(DateInterval.Day, CType(ReservationFrm.ParentTableCM.Current("res_DateFrom"), Date), CType(ReservationFrm.ParentTableCM.Current("res_DateTo"), Date)))
                                ElseIf CType(servDV(i)("unittype_Day"), Boolean) = True Then
                                    tmpPriceRow.resdet_Amount = CInt(DateDiff(DateInterval.Day, CType(ReservationFrm.ParentTableCM.Current("res_DateFrom"), Date), CType(ReservationFrm.ParentTableCM.Current("res_DateTo"), Date)) + 1)
                                ElseIf CType(servDV(i)("unittype_Trip"), Boolean) = True Then
                                    tmpPriceRow.resdet_Amount = Globals.ExecuteScalar("SELECT COUNT(*) FROM istAccomodationCont WHERE accomcont_SysActive = 1 AND accomcont_DateFrom >= " & Globals.Date2SqlStr(servDV(i)("servprice_DateFrom")) & " AND accomcont_DateTo <= " & Globals.Date2SqlStr(servDV(i)("servprice_DateTo")) & " AND accomcont_DateFrom >= " & Globals.Date2SqlStr(Me.C1DateEdit1.Value) & " AND accomcont_DateTo <= " & Globals.Date2SqlStr(Me.C1DateEdit2.Value) & " AND accomcont_accomroomtype_UniId = " & RoomCont.accomroomtype_UniId.ToString, Nothing, False)
                                End If
                                If IsAccomodation Then
                                    ' Names start with the first accommodation marked
                                    ' accom_Selected, then the service name. The rule name is
                                    ' appended only for non-base rules.
                                    tmpPriceRow.resdet_Name = ReservationBookingDS.istAccomodation.Select("accom_Selected = 1")(0).Item("accom_Name") + " - " + servDV(i)("progserv_Name")
                                    If servRuleRow.servrule_UniId <> 1 Then
                                        tmpPriceRow.resdet_Name += " - " + servRuleRow.servrule_Name
                                    End If
                                Else
                                    tmpPriceRow.resdet_Name = servDV(i)("progserv_Name")
                                End If
                                tmpPriceRow.resdet_progserv_UniId = servDV(i)("progserv_UniId")
                                tmpPriceRow.resdet_res_TechId = 0
                                tmpPriceRow.resdet_Brokerage = servDV(i)("servprice_Brokerage")
                                tmpPriceRow.resdet_PriceGross = servDV(i)("servprice_PriceGross")
                                ' Totals are unit price × amount × persons. Gross 100 for 4 nights
                                ' and 2 persons gives a sum of 800, and VAT and margin scale the
                                ' same way.
                                tmpPriceRow.resdet_PriceSum = servDV(i)("servprice_PriceGross") * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person
                                tmpPriceRow.resdet_PriceVAT = servDV(i)("servprice_PriceVAT") * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person
                                tmpPriceRow.resdet_Margin = servDV(i)("servprice_Margin") * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person
                                ' The row only goes into the in-memory detail table of
                                ' ReservationFrm's dataset. Nothing is written to the database
                                ' here.
                                ReservationFrm.ReservationDS.istReservationDetail.Rows.Add(tmpPriceRow)
                            End If
                        Case 2
                            ' Only rule 80 is handled in type 2, and only with a contingent and at
                            ' least one empty bed. Because the And is evaluated before the
                            ' AndAlso, RoomCont is read only when the id is nonzero.
                            If servRuleRow.servrule_UniId = 80 And accomcont_UniId <> 0 AndAlso ((RoomCont.accomcont_Amount * RoomCont.accomroomtype_Bed) - AccomContRow_HeadCount) > 0 Then
                                Dim tmpPriceRow As ReservationDS.istReservationDetailRow = ReservationFrm.ReservationDS.istReservationDetail.NewistReservationDetailRow
                                tmpPriceRow.resdet_Discount = 0
                                ' Bills the unused beds: 2 rooms × 3 beds with 5 guests gives 1
                                ' person.
                                tmpPriceRow.resdet_Person = (RoomCont.accomcont_Amount * RoomCont.accomroomtype_Bed) - AccomContRow_HeadCount
                                tmpPriceRow.resdet_Amount = 1
                                If CType(servDV(i)("unittype_Night"), Boolean) = True Then
                                    tmpPriceRow.resdet_Amount = CInt(DateDiff(DateInterval.Day, CType(ReservationFrm.ParentTableCM.Current("res_DateFrom"), Date), CType(ReservationFrm.ParentTableCM.Current("res_DateTo"), Date)))
                                ElseIf CType(servDV(i)("unittype_Day"), Boolean) = True Then
                                    tmpPriceRow.resdet_Amount = CInt(DateDiff(DateInterval.Day, CType(ReservationFrm.ParentTableCM.Current("res_DateFrom"), Date), CType(ReservationFrm.ParentTableCM.Current("res_DateTo"), Date)) + 1)
                                ElseIf CType(servDV(i)("unittype_Trip"), Boolean) = True Then
                                    tmpPriceRow.resdet_Amount = Globals.ExecuteScalar("SELECT COUNT(*) FROM istAccomodationCont WHERE accomcont_SysActive = 1 AND accomcont_DateFrom >= " & Globals.Date2SqlStr(servDV(i)("servprice_DateFrom")) & " AND accomcont_DateTo <= " & Globals.Date2SqlStr(servDV(i)("servprice_DateTo")) & " AND accomcont_DateFrom >= " & Globals.Date2SqlStr(Me.C1DateEdit1.Value) & " AND accomcont_DateTo <= " & Globals.Date2SqlStr(Me.C1DateEdit2.Value) & " AND accomcont_accomroomtype_UniId = " & RoomCont.accomroomtype_UniId.ToString, Nothing, False)
                                End If
                                tmpPriceRow.resdet_Name = ReservationBookingDS.istAccomodation.Select("accom_Selected = 1")(0).Item("accom_Name") + " - " + servDV(i)("progserv_Name") + " - " + servRuleRow.servrule_Name
                                tmpPriceRow.resdet_progserv_UniId = servDV(i)("progserv_UniId")
                                tmpPriceRow.resdet_res_TechId = 0
                                ' With the percent flag set, prices are a percentage of the base
                                ' rule-1 price. Gross 100 at 50 percent gives 50, and for 4 nights
                                ' and 1 person a sum of 200. Otherwise the rule's own prices are
                                ' used, as in type 1.
                                If servDV(i)("servprice_PricePercentBit") Then
                                    tmpPriceRow.resdet_Brokerage = PriceRow.servprice_Brokerage * (servDV(i)("servprice_PricePercent") / 100)
                                    tmpPriceRow.resdet_PriceGross = PriceRow.servprice_PriceGross * (servDV(i)("servprice_PricePercent") / 100)
                                    tmpPriceRow.resdet_PriceSum = PriceRow.servprice_PriceGross * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person * (servDV(i)("servprice_PricePercent") / 100)
                                    tmpPriceRow.resdet_PriceVAT = PriceRow.servprice_PriceVAT * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person * (servDV(i)("servprice_PricePercent") / 100)
                                    tmpPriceRow.resdet_Margin = PriceRow.servprice_Margin * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person * (servDV(i)("servprice_PricePercent") / 100)
                                Else
                                    tmpPriceRow.resdet_Brokerage = servDV(i)("servprice_Brokerage")
                                    tmpPriceRow.resdet_PriceGross = servDV(i)("servprice_PriceGross")
                                    tmpPriceRow.resdet_PriceSum = servDV(i)("servprice_PriceGross") * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person
                                    tmpPriceRow.resdet_PriceVAT = servDV(i)("servprice_PriceVAT") * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person
                                    tmpPriceRow.resdet_Margin = servDV(i)("servprice_Margin") * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person
                                End If
                                ReservationFrm.ReservationDS.istReservationDetail.Rows.Add(tmpPriceRow)
                            End If
                        Case 3
                            ' Type 3 adds rows only for age-based rules.
                            If servRuleRow.servrule_Age Then
                                ' Uses the same qualifying test as non-base rules in type 1, so a
                                ' rule needs matching birth dates, a bed fit, enough adults and
                                ' the right child position.
                                If (BirthDateCounter > 0) AndAlso ((servRuleRow.servrule_ExtraBed = ((RoomCont("accomroomtype_ExtraBed") > 0) And (HeadCount > RoomCont("accomroomtype_Bed")))) Or (servRuleRow.servrule_MainBed = (HeadCount > RoomCont("accomroomtype_Bed")))) And (servRuleRow.servrule_AdultNumber <= Adults.Value) And ((servRuleRow.servrule_ChildCounter > 0) = (servRuleRow.servrule_ChildCounter = ChildCounter + 1)) Then
                                    Dim tmpPriceRow As ReservationDS.istReservationDetailRow = ReservationFrm.ReservationDS.istReservationDetail.NewistReservationDetailRow
                                    tmpPriceRow.resdet_Discount = 0
                                    ' Persons are capped by ChildNumber exactly as in type 1, but
                                    ' Accom_HeadCount is not reduced here.
                                    tmpPriceRow.resdet_Person = IIf(BirthDateCounter < servRuleRow.servrule_ChildNumber Or servRuleRow.servrule_ChildNumber = 0, BirthDateCounter, servRuleRow.servrule_ChildNumber)
                                    tmpPriceRow.resdet_Amount = 1

                                    If CType(servDV(i)("unittype_Night"), Boolean) = True Then
                                        tmpPriceRow.resdet_Amount = CInt(DateDiff(DateInterval.Day, CType(ReservationFrm.ParentTableCM.Current("res_DateFrom"), Date), CType(ReservationFrm.ParentTableCM.Current("res_DateTo"), Date)))
                                    ElseIf CType(servDV(i)("unittype_Day"), Boolean) = True Then
                                        tmpPriceRow.resdet_Amount = CInt(DateDiff(DateInterval.Day, CType(ReservationFrm.ParentTableCM.Current("res_DateFrom"), Date), CType(ReservationFrm.ParentTableCM.Current("res_DateTo"), Date)) + 1)
                                    ElseIf CType(servDV(i)("unittype_Trip"), Boolean) = True Then
                                        tmpPriceRow.resdet_Amount = Globals.ExecuteScalar("SELECT COUNT(*) FROM istAccomodationCont WHERE accomcont_SysActive = 1 AND accomcont_DateFrom >= " & Globals.Date2SqlStr(servDV(i)("servprice_DateFrom")) & " AND accomcont_DateTo <= " & Globals.Date2SqlStr(servDV(i)("servprice_DateTo")) & " AND accomcont_DateFrom >= " & Globals.Date2SqlStr(Me.C1DateEdit1.Value) & " AND accomcont_DateTo <= " & Globals.Date2SqlStr(Me.C1DateEdit2.Value) & " AND accomcont_accomroomtype_UniId = " & RoomCont.accomroomtype_UniId.ToString, Nothing, False)
                                    End If

                                    If IsAccomodation Then
                                        tmpPriceRow.resdet_Name = ReservationBookingDS.istAccomodation.Select("accom_Selected = 1")(0).Item("accom_Name") + " - " + servDV(i)("progserv_Name") + " - " + servRuleRow.servrule_Name
                                    Else
                                        tmpPriceRow.resdet_Name = servDV(i)("progserv_Name") + " - " + servRuleRow.servrule_Name
                                    End If
                                    tmpPriceRow.resdet_progserv_UniId = servDV(i)("progserv_UniId")
                                    tmpPriceRow.resdet_res_TechId = 0
                                    ' Discount rows carry negated percentages of the base price.
                                    ' Gross 100 at 30 percent for 4 nights and 1 child gives a sum
                                    ' of −120, which offsets the base row.
                                    tmpPriceRow.resdet_Brokerage = PriceRow.servprice_Brokerage * (servDV(i)("servprice_PricePercent") / 100) * -1
                                    tmpPriceRow.resdet_PriceGross = PriceRow.servprice_PriceGross * (servDV(i)("servprice_PricePercent") / 100) * -1
                                    tmpPriceRow.resdet_PriceSum = PriceRow.servprice_PriceGross * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person * (servDV(i)("servprice_PricePercent") / 100) * -1
                                    tmpPriceRow.resdet_PriceVAT = PriceRow.servprice_PriceVAT * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person * (servDV(i)("servprice_PricePercent") / 100) * -1
                                    tmpPriceRow.resdet_Margin = PriceRow.servprice_Margin * tmpPriceRow.resdet_Amount * tmpPriceRow.resdet_Person * (servDV(i)("servprice_PricePercent") / 100) * -1
                                    ReservationFrm.ReservationDS.istReservationDetail.Rows.Add(tmpPriceRow)
                                    ' Advancing the counter makes the next child rule, with
                                    ' ChildCounter one higher, eligible for the following service
                                    ' rules of this type.
                                    If servRuleRow.servrule_ChildCounter > 0 Then ChildCounter += 1
                                End If
                            ElseIf servRuleRow.servrule_TripDay = True Then
                            End If

                    End Select
                Next


            Next

            ' Recurses into services whose progserv_reference_UniId is this service. It takes only
            ' those that are required and not optional, belong to the selected program, and have
            ' prices valid over the whole reservation period. IsAccomodation is False there, so
            ' the child call keeps the passed head counts. Because they are ByVal, its decrements
            ' do not flow back, and the chain ends when a query returns no rows.
            Me.SetCurrentService(accomcont_UniId, 0, 0, Globals.ExecuteReader("SELECT progserv_UniId, progserv_Name, servprice_PriceGross, servprice_Margin, servprice_Brokerage, servprice_PriceVAT, servprice_servrule_UniId, unittype_Person, unittype_Unit, unittype_Night, unittype_UniId, servprice_PricePercentBit, servprice_PricePercent, servrule_servruletype_UniId, unittype_Day, unittype_Trip, servprice_DateFrom, servprice_DateTo FROM istProgramService, istServicePrice, istUnitType, istServiceRule WHERE progserv_SysActive = 1 AND servrule_UniId = servprice_servrule_UniId AND servrule_SysActive = 1 AND servprice_SysActive = 1 AND progserv_UniId = servprice_progserv_UniId AND unittype_SysActive = 1 AND progserv_prog_UniId = " + Program_UniId.SelectedValue.ToString + " AND servprice_DateFrom <= " & Globals.Date2SqlStr(ReservationFrm.ParentTableCM.Current("res_DateFrom")) & " AND servprice_DateTo >= " & Globals.Date2SqlStr(ReservationFrm.ParentTableCM.Current("res_DateTo")) & " AND progserv_reference_UniId = " & ProgServId.ToString & " AND progserv_optional = 0 AND progserv_required = 1 AND unittype_UniId = servprice_priceunittype_UniId ", Nothing, New ReservationBookingDS.istServiceDataTable, False, Nothing, -1), False, Accom_HeadCount, AccomContRow_HeadCount)
        Next

    End Sub
#End Region

End Class
