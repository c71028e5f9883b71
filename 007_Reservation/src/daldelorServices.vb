' Windows Forms code for the reservation form that adds services from a program's service list to
' a reservation and removes them, grouped by turn. AddService checks the chosen services against
' duplicates, the reservation currency and child rules. It then builds one istReservationDetail
' row per selected istProgramService row, checking contingents and working out prices, dates and
' quantities. DeleteService removes detail rows together with their istReservationDetailCont
' children. Three CurrencyManagers share the current program service, detail row and turn. The
' turn combo, the TurnServiceView filter and ReloadProgServ are kept in step after each change.
Imports System.Drawing.Printing
Imports CaltaVik
Imports Base.Calendar
Imports System.Data.SqlClient
Imports C1.Win.C1Command
Imports Reservation.Common

Partial Public Class daldelorService
    Inherits CaltaVik.DataForm
    '----------------------------------------------------
#Region " - Visual Studio Generated Data Section - "
    '----------------------------------------------------
    Friend WithEvents ReservationDS As Reservation.ReservationDS
    Friend WithEvents ReservationDetailView As System.Data.DataView
    Friend WithEvents ChoosedServicesView As System.Data.DataView
    '----------------------------------------------------
#End Region
    '----------------------------------------------------
    '----------------------------------------------------
    ' - Form level variables - 
    '----------------------------------------------------
    Private ProgramRow As Reservation.ReservationDS.istProgramRow
    ''' <summary>
    ''' Owning reservation form; its ParentTableCM.Current row holds the reservation header,
    ''' including res_curr_UniId, the reservation currency.
    ''' </summary>
    Private Reservation As daldelorReservation
    '----------------------------------------------------
    Private WithEvents ProgServCM As CurrencyManager
    ''' <summary>
    ''' Current reservation detail row; DeleteService uses it to decide what to remove.
    ''' </summary>
    Private WithEvents ResDetCM As CurrencyManager
    ''' <summary>
    ''' Current turn; when it is empty, the search date pickers supply dates instead.
    ''' </summary>
    Private WithEvents ResTurnCM As CurrencyManager


#Region " - Service handling - "

    ''' <summary>
    ''' Runs in two phases. The first pass over ChoosedServicesView only validates and leaves with
    ''' Exit Sub before anything changes. The second pass adds detail rows and stops with Exit For
    ''' on the first failed check, so rows added before that point stay in the dataset.
    ''' </summary>
    Private Sub AddService()
        Dim Currency_UniId As Integer
        Dim BrokerageNeeded As Boolean
        Dim ResDetailView As DataRowView
        Dim ResDetailRow As ReservationDS.istReservationDetailRow
        Dim FilterCriteria As String
        Dim TurnCount As Short

        If ChoosedServicesView.Count > 0 Then
            If CheckServiceRules() Then Exit Sub
            TurnCount = TurnServiceView.Count
            ' With no detail rows yet, the first chosen service's price currency becomes the
            ' reference; otherwise every chosen service must match the reservation currency.
            If ReservationDetailView.Count = 0 Then
                Currency_UniId = CInt(ChoosedServicesView.Item(0)("servprice_pricecurr_UniId"))
            Else
                Currency_UniId = CInt(Reservation.ParentTableCM.Current("res_curr_UniId"))
            End If
            For Each ResDetailView In ChoosedServicesView
                If ResTurnCM.Count > 0 Then
                    ' Limits the duplicate checks below to the current turn; with no turns the
                    ' whole detail table is searched.
                    FilterCriteria = " AND resdet_resturn_UniId = " & ResTurnCM.Current("resturn_UniId").ToString
                Else : FilterCriteria = ""
                End If
                ' And binds tighter than Or, so this reads as (base service with turn handling and
                ' already present in the turn) Or (same price row already present in the turn).
                ' Either case rejects the whole request.
                If (ResDetailView("servrule_UniId") = 1 And ProgramRow.prog_TurnHandler) And (Me.ReservationDS.istReservationDetail.Select("servrule_UniId = 1 AND resdet_progserv_UniId = " & ResDetailView("progserv_UniId").ToString & FilterCriteria).Length > 0) Or (Me.ReservationDS.istReservationDetail.Select("resdet_servprice_UniId = " & ResDetailView("servprice_UniId").ToString & FilterCriteria).Length > 0) Then
                    MsgBox(GetMessage(497), MsgBoxStyle.Exclamation, "Szolgáltatások")
                    Exit Sub
                End If
                If Currency_UniId <> ResDetailView("servprice_pricecurr_UniId") Then
                    ' Message 495 covers mixed currencies in a first selection; 498 covers a
                    ' mismatch with an existing reservation currency.
                    If ReservationDetailView.Count = 0 Then
                        MsgBox(GetMessage(495), MsgBoxStyle.Exclamation, "Szolgáltatások")
                    Else
                        MsgBox(GetMessage(498), MsgBoxStyle.Exclamation, "Szolgáltatások")
                    End If
                    Exit Sub
                End If
                ' A service whose servrule_ChildCounter is 2 is refused unless FindFirstChild
                ' returns True for its program service.
                If ResDetailView("servrule_ChildCounter") = 2 AndAlso Not FindFirstChild(CInt(ResDetailView("progserv_UniId"))) Then
                    MsgBox(GetMessage(500), MsgBoxStyle.Exclamation, "Szolgáltatások")
                    Exit Sub
                End If
            Next ResDetailView

            resturn_UniId.Enabled = False
            BrokerageNeeded = Reservation.NeedBrokerAge
            'Insert the new services
            Dim ProgServRow As ReservationDS.istProgramServiceRow
            Dim HeadCountFree, FreeIndicator As String
            Dim DateFrom, DateTo As Date
            ' Rows are processed in ascending servrule_UniId order, so servrule 1 rows come before
            ' higher-numbered rules.
            For Each ProgServRow In Me.ReservationDS.istProgramService.Select("Selected = 1", "servrule_UniId")
                FreeIndicator = ProgServRow.accomcont_Free
                HeadCountFree = ProgServRow.headcount_Free
                ' Contingent checks apply only to servrule 1 rows; "I" in accomcont_Free or
                ' headcount_Free means a database lookup is needed for the turn's dates, or the
                ' search dates when no turn exists.
                If ProgServRow.servrule_UniId = 1 Then
                    If FreeIndicator = "I" Then
                        If ResTurnCM.Count > 0 Then
                            DateFrom = ResTurnCM.Current("resturn_DateFrom")
                            DateTo = ResTurnCM.Current("resturn_DateTo")
                        Else
                            DateFrom = CDate(search_DateFrom.Value)
                            DateTo = CDate(search_DateTo.Value)
                        End If
                        ' The scalar function returns a new indicator, which the next test
                        ' compares with "X" and "0".
                        FreeIndicator = ExecuteScalar("SELECT [dbo].[GetAccomCont] (" & Date2SqlStr(DateFrom) & "," & Date2SqlStr(DateTo) & ", " & ProgServRow.accomroomtype_UniId.ToString & ")", Nothing, False).ToString


                    End If
                    If FreeIndicator = "X" Then
                        MsgBox(GetMessage(506), MsgBoxStyle.Exclamation, "Szolgáltatások")
                        Exit For
                    ElseIf FreeIndicator = "0" Then
                        MsgBox(GetMessage(507), MsgBoxStyle.Exclamation, "Szolgáltatások")
                        Exit For
                    End If

                    'ilyenkor ellenőrizzük a létszámkontingenst
                    If HeadCountFree = "I" Then
                        If ResTurnCM.Count > 0 Then
                            DateFrom = ResTurnCM.Current("resturn_DateFrom")
                            DateTo = ResTurnCM.Current("resturn_DateTo")
                        Else
                            DateFrom = CDate(search_DateFrom.Value)
                            DateTo = CDate(search_DateTo.Value)
                        End If
                        ' Remaining places are Headcount minus Booked for the contingent whose
                        ' date window exactly matches DateFrom and DateTo.
                        HeadCountFree = CStr(ExecuteScalar("SELECT headcont_Headcount - headcont_Booked FROM istHeadCountCont " _
                                        & "WHERE headcont_DateFrom = " & Date2SqlStr(DateFrom) & " AND " _
                                        & "headcont_DateTo = " & Date2SqlStr(DateTo) & " AND " _
                                        & "headcont_headcount_UniId = " & ProgServRow.progserv_headcount_UniId.ToString, Nothing, False))
                        ' A Nothing result is treated as no headcount contingent recorded for the
                        ' period.
                        If HeadCountFree Is Nothing Then
                            MsgBox("Az adott időpontra nincs létszámkontingens rögzítve.",
                                       MsgBoxStyle.Exclamation, "Szolgáltatások")
                            Exit For
                        End If
                    End If
                    If HeadCountFree = "0" Then
                        MsgBox(GetMessage(507), MsgBoxStyle.Exclamation, "Szolgáltatások")
                        Exit For
                    End If
                End If
                ' Services other than servrule 1 are refused unless the detail table already holds
                ' a row for the servprice_UniId of ProgServCM's current row.
                If (ProgServRow.servrule_UniId <> 1) And Me.ReservationDS.istReservationDetail.Select("resdet_servprice_UniId = " & ProgServCM.Current("servprice_UniId").ToString).Length = 0 Then
                    MsgBox(GetMessage(504), MsgBoxStyle.Exclamation, "Szolgáltatások")
                    Exit For
                End If

                ' Only the first inserted row sets the reservation currency; later rows passed the
                ' currency check in the first phase.
                If ReservationDetailView.Count = 0 Then Me.Reservation.ParentTableCM.Current("res_curr_UniId") = ProgServRow.servprice_pricecurr_UniId
                'Az első megkeresett valutaazonosító lesz a foglalás-valuta

                If ResTurnView.Count = 0 Then
                    'Ha van fordulókezelés, a fordulót a szolgáltatás árának időszakára generáljuk
                    If ProgramRow.prog_TurnHandler And Not res_OnlyTransport.Checked Then
                        AddNewTurn(ProgServRow.servprice_DateFrom, ProgServRow.servprice_DateTo)
                    ElseIf res_OnlyTransport.Checked Or Not ProgramRow.prog_TurnHandler Then
                        AddNewTurn(CDate(search_DateFrom.Value), CDate(search_DateTo.Value))
                    End If
                    ' Points the turn service view at the turn just created so later counts refer
                    ' to it.
                    TurnServiceView.RowFilter = "resdet_progserv_UniId <> 0 AND resdet_resturn_UniId = " & ResTurnCM.Current("resturn_UniId").ToString
                Else
                    ' An existing turn with no services yet has its end moved to this price's end
                    ' date.
                    If TurnServiceView.Count = 0 Then
                        ResTurnCM.Current("resturn_DateTo") = ProgServRow.servprice_DateTo
                        ResTurnCM.Refresh()
                    End If
                End If
                ResDetailRow = Me.ReservationDS.istReservationDetail.NewistReservationDetailRow
                ResDetailRow.resdet_resturn_UniId = CInt(ResTurnCM.Current("resturn_UniId"))
                ' The display name drops the " turnus" suffix.
                ResDetailRow.resturn_Name = CStr(ResTurnCM.Current("resturn_Name").Replace(" turnus", ""))
                ResDetailRow.transgroup_Name = ProgServRow.transgroup_Name

                ' Rule 219 gives a negative percentage line, rule 234 a positive one, and other
                ' rules an optional percentage discount. With gross 100 and percent 20, rule 219
                ' gives -20, rule 234 gives 20, and a discounted price gives 100 × (1 − 0.2) = 80.
                ' In every percentage case the gross comes from ProgServCM's current row.
                If ProgServRow.servrule_UniId = 219 Then
                    ResDetailRow.resdet_Brokerage = CDec(ProgServRow.servprice_brokerage * -1)
                    ResDetailRow.resdet_Discount = 0
                    ResDetailRow.resdet_Margin = ProgServRow.servprice_Margin * -1
                    ResDetailRow.resdet_PriceGross = CDec(ProgServCM.Current("servprice_PriceGross") * ProgServRow.servprice_PricePercent / -100)
                    ResDetailRow.resdet_PriceVAT = CDec(ProgServRow.servprice_PriceVAT * ProgServRow.servprice_PricePercent / -100)
                ElseIf ProgServRow.servrule_UniId = 234 Then
                    ResDetailRow.resdet_Brokerage = CDec(ProgServRow.servprice_brokerage)
                    ResDetailRow.resdet_Discount = 0
                    ResDetailRow.resdet_Margin = ProgServRow.servprice_Margin
                    ResDetailRow.resdet_PriceGross = CDec(ProgServCM.Current("servprice_PriceGross") * ProgServRow.servprice_PricePercent / 100)
                    ResDetailRow.resdet_PriceVAT = CDec(ProgServRow.servprice_PriceVAT * ProgServRow.servprice_PricePercent / 100)
                Else
                    ResDetailRow.resdet_Brokerage = CDec(ProgServRow.servprice_brokerage)
                    ResDetailRow.resdet_Discount = 0
                    ResDetailRow.resdet_Margin = ProgServRow.servprice_Margin
                    If ProgServRow.servprice_PricePercentBit Then
                        ResDetailRow.resdet_PriceGross = CDec(ProgServCM.Current("servprice_PriceGross") * (1 - ProgServRow.servprice_PricePercent / 100))
                        ResDetailRow.resdet_PriceVAT = CDec(ProgServRow.servprice_PriceVAT * (1 - ProgServRow.servprice_PricePercent / 100))
                    Else
                        ResDetailRow.resdet_PriceGross = ProgServRow.servprice_PriceGross
                        ResDetailRow.resdet_PriceVAT = ProgServRow.servprice_PriceVAT
                    End If
                End If
                ResDetailRow.resdet_supplycurr_UniId = ProgServRow.servprice_supplycurr_UniId
                ResDetailRow.resdet_progserv_UniId = ProgServRow.progserv_UniId
                ResDetailRow.resdet_res_TechId = 0
                ResDetailRow.resdet_SysActive = True
                ResDetailRow.resdet_client_TechId = ProgServRow.progserv_client_TechId
                ResDetailRow.client_Name = ProgServRow.client_Name
                ' Accommodation columns are filled only for a servrule 1 row outside
                ' transport-only mode that has a room type or a supply; resdet_Room is 1 only when
                ' a room type is set.
                If (ProgServRow.servrule_UniId = 1) And Not res_OnlyTransport.Checked _
                        AndAlso (ProgServRow.accomroomtype_UniId > 0 _
                        Or ProgServRow.progserv_supply_UniId > 0) Then
                    ResDetailRow.resdet_accom_UniId = ProgServRow.accom_UniId
                    ResDetailRow.accom_Name = ProgServRow.accom_Name
                    ResDetailRow.accom_Code = ProgServRow.accom_Code
                    ResDetailRow.resdet_Room = IIf(ProgServRow.accomroomtype_UniId > 0, 1, 0)
                Else
                    ResDetailRow.resdet_accom_UniId = 0
                    ResDetailRow.accom_Name = ""
                    ResDetailRow.accom_Code = ""
                    ResDetailRow.resdet_Room = 0
                End If
                ResDetailRow.resdet_SupplyPrice = ProgServRow.servprice_SupplyPrice
                ResDetailRow.resdet_accomroomtype_UniId = ProgServRow.accomroomtype_UniId
                ResDetailRow.accomroomtype_Bed = ProgServRow.accomroomtype_Bed
                ResDetailRow.accomroomtype_ExtraBed = ProgServRow.accomroomtype_ExtraBed
                ResDetailRow.resdet_supply_UniId = ProgServRow.progserv_supply_UniId
                ResDetailRow.supply_Name = ProgServRow.supply_Name
                ResDetailRow.roomtype_Name = ProgServRow.roomtype_Name
                ResDetailRow.resdet_servprice_UniId = ProgServRow.servprice_UniId
                ResDetailRow.resdet_realizeservice_TechId = ProgServRow.progserv_realizeservice_TechId
                ResDetailRow.resdet_UniId_DataSet = ResDetailRow.resdet_UniId
                ResDetailRow.resdet_unittype_UniId = ProgServRow.unittype_UniId
                ResDetailRow.resdet_Invoiceable = ProgServRow.progserv_Invoiceable
                ResDetailRow.resdet_Insured = ProgServRow.progserv_Insured
                ResDetailRow.unittype_Name = ProgServRow.unittype_Name
                ResDetailRow.unittype_Person = ProgServRow.unittype_Person
                ResDetailRow.unittype_Unit = ProgServRow.unittype_Unit
                ResDetailRow.resdet_transgroup_UniId = CInt(IIf(ProgServRow.progserv_transgroup_UniId > 0, ProgServRow.progserv_transgroup_UniId, 0))
                ResDetailRow.resdet_Name = ProgServRow.progserv_Name
                ' With turn handling the detail takes the turn's dates. Otherwise the turn or
                ' search dates are clamped to the price's validity. For example, a search from day
                ' 3 to day 12 against a price valid from day 5 to day 10 gives days 5 to 10.
                If ProgramRow.prog_TurnHandler And Not res_OnlyTransport.Checked Then
                    ResDetailRow.resdet_DateFrom = CDate(ResTurnCM.Current("resturn_DateFrom")).Date
                    ResDetailRow.resdet_DateTo = CDate(ResTurnCM.Current("resturn_DateTo")).Date
                Else
                    If ResTurnView.Count = 0 Then
                        DateFrom = CDate(search_DateFrom.Value)
                        DateTo = CDate(search_DateTo.Value)
                    Else
                        DateFrom = ResTurnCM.Current("resturn_DateFrom")
                        DateTo = ResTurnCM.Current("resturn_DateTo")
                    End If
                    If DateFrom >= CDate(ProgServCM.Current("servprice_DateFrom")) Then
                        ResDetailRow.resdet_DateFrom = DateFrom
                    Else
                        ResDetailRow.resdet_DateFrom = CDate(ProgServCM.Current("servprice_DateFrom")).Date
                    End If
                    If DateTo <= CDate(ProgServCM.Current("servprice_DateTo")) Then
                        ResDetailRow.resdet_DateTo = DateTo
                    Else
                        ResDetailRow.resdet_DateTo = CDate(ProgServCM.Current("servprice_DateTo")).Date
                    End If
                    If Not res_OnlyTransport.Checked Then
                        With ResDetailRow
                            ' Appends the clamped period as " (M.D.-M.D.)", month before day, to
                            ' tell apart detail rows of the same service with different periods.
                            .resdet_Name &= " (" & CStr(ResDetailRow.resdet_DateFrom.Month) & "." & CStr(ResDetailRow.resdet_DateFrom.Day) & ".-" & CStr(ResDetailRow.resdet_DateTo.Month) & "." & CStr(ResDetailRow.resdet_DateTo.Day) & ".)"
                        End With
                    End If
                End If
                ResDetailRow.resdet_Person = 1
                ResDetailRow.resdet_Amount = 1
                ' Night units count the days between the two dates and Day units count both ends.
                ' From day 1 to day 5 this gives 4 nights or 5 days. Trip, and any unit type with
                ' none of the three flags, stays at 1.
                If ProgServRow.unittype_Night Then
                    ResDetailRow.resdet_Amount = CInt(ResDetailRow.resdet_DateTo.Date.Subtract(ResDetailRow.resdet_DateFrom.Date).Days)
                ElseIf ProgServRow.unittype_Day Then
                    ResDetailRow.resdet_Amount = CInt(ResDetailRow.resdet_DateTo.Date.Subtract(ResDetailRow.resdet_DateFrom.Date).Days) + 1
                ElseIf ProgServRow.unittype_Trip Then
                    ResDetailRow.resdet_Amount = 1
                End If
                ' Per-unit margin, VAT and gross are scaled by amount × persons; with gross 80, 4
                ' nights and 1 person, PriceSum is 320.
                ResDetailRow.resdet_Margin = ResDetailRow.resdet_Margin * ResDetailRow.resdet_Amount * ResDetailRow.resdet_Person
                ResDetailRow.resdet_PriceVAT = ResDetailRow.resdet_PriceVAT * ResDetailRow.resdet_Amount * ResDetailRow.resdet_Person
                ResDetailRow.resdet_PriceSum = ResDetailRow.resdet_PriceGross * ResDetailRow.resdet_Person * ResDetailRow.resdet_Amount
                ' When the reservation needs brokerage, the price row's brokerage is replaced by
                ' the calculated amount, stored as an absolute value rather than a percentage.
                If BrokerageNeeded Then
                    ResDetailRow.resdet_Brokerage = Reservation.CalculateBrokerage(ResDetailRow, ProgServRow)
                    ResDetailRow.resdet_BrokeragePercentBit = False
                End If

                ResDetailRow.servrule_AdultNumber = ProgServRow.servrule_AdultNumber
                ResDetailRow.servrule_ChildCounter = ProgServRow.servrule_ChildCounter
                ResDetailRow.servrule_ChildNumber = ProgServRow.servrule_ChildNumber
                ResDetailRow.servrule_EachBedWithParent = ProgServRow.servrule_EachBedWithParent
                ResDetailRow.servrule_ExtraBed = ProgServRow.servrule_ExtraBed
                ResDetailRow.servrule_MainBed = ProgServRow.servrule_MainBed
                ResDetailRow.servrule_Other = ProgServRow.servrule_Other
                ResDetailRow.servrule_servruletype_UniId = ProgServRow.servrule_servruletype_UniId
                ResDetailRow.servrule_UniId = ProgServRow.servrule_UniId
                Dim rowServ As ReservationDS.istProgramServiceRow = Nothing

                ' Non-base, per-person bed services on a room type are checked for a free bed, but
                ' only when the same program service also has a servrule 1 row. A result below 1
                ' stops further inserts.
                If Not (ResDetailRow.servrule_UniId = 1) And (ResDetailRow.unittype_Person And (ResDetailRow.servrule_ExtraBed Or ResDetailRow.servrule_MainBed) And ResDetailRow.resdet_accomroomtype_UniId > 0) _
                    And Me.ReservationDS.istProgramService.Select("servrule_UniId = 1 AND progserv_UniId = " & ResDetailRow.resdet_progserv_UniId.ToString).Length > 0 Then
                    rowServ = CType(ProgServCM.Current.Row, Reservation.ReservationDS.istProgramServiceRow)
                    Dim free As Short

                    free = CShort(GetFreeBed(ResDetailRow, rowServ))

                    If free < 1 Then
                        MsgBox(GetMessage(406), MsgBoxStyle.Exclamation, "Foglalás")
                        Exit For
                    End If
                End If

                Me.ReservationDS.istReservationDetail.Rows.Add(ResDetailRow)
                ' Contingent rows are linked only after the detail row is in the table.
                SetAccomContToService(ProgServRow, ResDetailRow)
                ProgServRow.Selected = False
            Next ProgServRow
            resturn_UniId.Enabled = True
            ControlTurnButtons()
            ' Reloads the service list only when this call gave an empty turn its first services.
            ' Otherwise RejectChanges reverts the Selected flags and other pending edits on
            ' istProgramService.
            If TurnCount = 0 And TurnServiceView.Count > 0 Then
                ReloadProgServ()
                If ResTurnView.Count = 1 Then
                    ActivateSearchPanel()
                End If
            Else
                Me.ReservationDS.istProgramService.RejectChanges()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removing a servrule 1 detail also removes every other detail of the same program service in
    ''' the same turn. Any other detail is removed on its own.
    ''' </summary>
    Private Sub DeleteService()
        If ReservationDetailView.Count > 0 Then
            If ResDetCM.Current("servrule_UniId") = 1 Then
                For Each ResDetailRow As DataRow In Me.ReservationDS.istReservationDetail _
                    .Select("resdet_resturn_UniId = " & ResDetCM.Current("resdet_resturn_UniId").ToString _
                    & " AND resdet_progserv_UniId = " & ResDetCM.Current("resdet_progserv_UniId").ToString)
                    Me.DeleteService(CInt(ResDetailRow("resdet_UniId")))
                Next
            Else : Me.DeleteService(CInt(ResDetCM.Current("resdet_UniId")))
            End If

            ' ControlTurnButtons runs both before and after ReloadProgServ so the buttons match
            ' the state after the reload.
            ControlTurnButtons()
            If TurnServiceView.Count = 0 Then ReloadProgServ()
            ControlTurnButtons()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the contingent child rows before the detail row itself. The Select(...)(0) index
    ''' requires a detail row with this id to exist, or it throws.
    ''' </summary>
    Private Sub DeleteService(ByVal resdet_UniId As Integer)
        For Each ResDetContRow As DataRow In ReservationDS.istReservationDetailCont.Select("resdetcont_resdet_UniId = " & resdet_UniId.ToString)
            ResDetContRow.Delete()
        Next ResDetContRow
        Me.ReservationDS.istReservationDetail.Select("resdet_UniId = " & resdet_UniId.ToString)(0).Delete()
    End Sub

#End Region

#Region " - Turn handling - "

    ''' <summary>
    ''' The turn combo's index is used directly as the ResTurnCM position, so both must list turns
    ''' in the same order. The service view, program services and buttons then follow the new turn.
    ''' </summary>
    Private Sub TurnChanged()
        ResTurnCM.Position = resturn_UniId.SelectedIndex
        TurnServiceView.RowFilter = "resdet_progserv_UniId <> 0 AND resdet_resturn_UniId = " & ResTurnCM.Current("resturn_UniId").ToString
        ReloadProgServ()
        ControlTurnButtons()
    End Sub

#End Region

End Class
