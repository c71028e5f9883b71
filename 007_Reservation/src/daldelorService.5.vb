' Lets the user book transport stages (departures) for the reservation's turns and turns the
' chosen head counts into istReservationDetailCont rows. LoadTransportStage fills
' isvTransportCont, either through SQL built per turn or through miteniaComm.GetTransportStages.
' Each stage row carries Person (booked) and PersonMax columns. Per-turn date windows from
' GetTransStageViewRowFilter are reused as RowFilters on TransStageView while PersonMax is summed
' and bookings are saved. The grid handler checks each edited head count against PersonMax and
' free seats. Closing the "Közlekedés" panel calls SaveTransportCont, which clears the loaded
' stage and program-service tables, so stages must be loaded again before the next use.
Imports C1.Win.C1List, C1.Win.C1Command, C1.Win.C1Input
Imports System.ComponentModel
Imports C1.Common.C1Utility
Imports CaltaVik.Const
Imports CaltaVik.Globals
Imports dsInsurance = Insurance.InsuranceDS
Imports dsFinance = Finance.FinanceDS
Imports dsReservation = Reservation.ReservationDS

Partial Public Class daldelorService
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Grid cell that was current before the latest CurrentCellChanged, so
    ''' ValidateTransStageGridColumns checks the cell being left, not the one just entered.
    ''' </summary>
    Private TransStageRowNumber As Integer
    Private TransStageColumnNumber As Integer

#Region " Közlekedési elemek "

    ''' <summary>
    ''' Fills ReservationDS.isvTransportCont with candidate stages, either from SQL per turn or from
    ''' the result of the remote GetTransportStages call.
    ''' </summary>
    Private Sub LoadTransportStage()
        Dim SqlStr As String, ResDateFrom, ResDateTo As Date, TurnRowIndex, TransStageRowIndex, RowCount As Integer
        Dim retHT As Hashtable, retDS, tmpDS As DataSet, VTRow As dsReservation.isvTransportContRow
        ' Local path: only turns that have at least one detail with a transport group get a query.
        If IsNothing(miteniaComm) Then
            For TurnRowIndex = 0 To ResTurnView.Count - 1
                If ReservationDS.istReservationDetail.Select("resdet_transgroup_UniId > 0 " & _
                                                    "AND resdet_resturn_UniId = " & ResTurnView(TurnRowIndex)("resturn_UniId").ToString).Length > 0 Then
                    ResDateFrom = ResTurnView(TurnRowIndex)("resturn_DateFrom")
                    ResDateTo = ResTurnView(TurnRowIndex)("resturn_DateTo")
                    ' Person and PersonMax start at 0 here, and later steps add onto them.
                    SqlStr = "SELECT isvTransportCont.*, 0 AS Person, 0 AS PersonMax FROM isvTransportCont " & _
                             "WHERE transgroup_UniId IN (" & TurnTransGroupId(TurnRowIndex) & ")"
                    ' With a single turn, index 0 is also the last, so it gets both windows.
                    ' Example with TransDayDiff 2, DateFrom the 10th and DateTo the 17th:
                    ' departures on the 8th–10th or the 17th–19th.
                    If ResTurnView.Count - 1 = TurnRowIndex And Not res_OnlyTransport.Checked Then
                        ' CONVERT style 102 turns indulas into text without the time, so the
                        ' comparisons are by whole day.
                        SqlStr &= " AND (((CAST(CONVERT(nvarchar, indulas, 102) as datetime) >= " & Date2SqlStr(ResDateFrom.AddDays(-1 * TransDayDiff)) & _
                                " AND CAST(CONVERT(nvarchar, indulas, 102) as datetime) <= " & Date2SqlStr(ResDateFrom) & _
                                   ") OR (CAST(CONVERT(nvarchar, indulas, 102) as datetime) >= " & Date2SqlStr(ResDateTo) & _
                                " AND CAST(CONVERT(nvarchar, indulas, 102) as datetime) <= " & Date2SqlStr(ResDateTo.AddDays(TransDayDiff)) & ")))"
                    ElseIf Not res_OnlyTransport.Checked Then
                        ' Earlier turns get only the outbound window before DateFrom.
                        SqlStr &= " AND CAST(CONVERT(nvarchar, indulas, 102) as datetime) >= " & Date2SqlStr(ResDateFrom.AddDays(-1 * TransDayDiff)) & _
                                    " AND CAST(CONVERT(nvarchar, indulas, 102) as datetime) <= " & Date2SqlStr(ResDateFrom)
                    ElseIf res_OnlyTransport.Checked Then
                        ' Transport-only reservations get one continuous window, from TransDayDiff
                        ' days before DateFrom to TransDayDiff days after DateTo.
                        SqlStr &= " AND CAST(CONVERT(nvarchar, indulas, 102) as datetime) >= " & Date2SqlStr(ResDateFrom.AddDays(-1 * TransDayDiff)) & _
                                    " AND CAST(CONVERT(nvarchar, indulas, 102) as datetime) <= " & Date2SqlStr(ResDateTo.AddDays(TransDayDiff))
                    End If
                    AddAssistantView(SqlStr, ReservationDS.isvTransportCont, "", -1)
                End If
            Next
        Else
            'Elküldendő tábla összeállítása
            tmpDS = New DataSet
            ' Copies of the detail and turn tables are sent, so the remote side cannot change the
            ' form's own tables.
            tmpDS.Tables.Add(ReservationDS.istReservationDetail.Copy)
            tmpDS.Tables.Add(ReservationDS.istReservationTurn.Copy)
            'Elküldendő paraméterek összeállítása
            retHT = New Hashtable
            retHT.Add("trag_UniId", trag_UniId_TO)
            retHT.Add("TurnTransGroupId", TurnTransGroupId)
            retHT.Add("OnlyTransport", res_OnlyTransport.Checked)
            retHT.Add("ReservationDS", tmpDS)
            'Hívás
            retDS = miteniaComm.GetTransportStages(retHT)

            ' A failed call, or a result without the table, leaves the current isvTransportCont
            ' rows untouched.
            If retDS.Tables("Error").Rows.Count = 0 AndAlso Not retDS.Tables("isvTransportCont") Is Nothing Then
                ReservationDS.isvTransportCont.Rows.Clear()
                For TransStageRowIndex = 0 To retDS.Tables("isvTransportCont").Rows.Count - 1
                    VTRow = ReservationDS.isvTransportCont.NewisvTransportContRow()
                    For RowCount = 0 To retDS.Tables("isvTransportCont").Columns.Count - 1
                        ' Copies column by column by name, so every column in the returned table
                        ' must also exist in the local isvTransportCont, or the indexer throws.
                        VTRow(retDS.Tables("isvTransportCont").Columns(RowCount).ColumnName) = retDS.Tables("isvTransportCont").Rows(TransStageRowIndex)(retDS.Tables("isvTransportCont").Columns(RowCount).ColumnName)
                    Next
                    ReservationDS.isvTransportCont.Rows.Add(VTRow)
                Next
                ' Marks the copied rows as unchanged, so they have an Original version for later
                ' comparisons.
                ReservationDS.isvTransportCont.AcceptChanges()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a DataView RowFilter on indulas for one turn; it returns an empty string (no filter)
    ''' for transport-only reservations. Upper bounds are exclusive and one day past the last day,
    ''' so departures at any time on that day still match.
    ''' </summary>
    Private Function GetTransStageViewRowFilter(ByVal ResTurnRowIndex As Short) As String
        Dim DateFrom As Date, DateTo As Date
        GetTransStageViewRowFilter = ""
        If Not res_OnlyTransport.Checked Then
            DateFrom = ResTurnView(ResTurnRowIndex)("resturn_DateFrom")
            DateTo = ResTurnView(ResTurnRowIndex)("resturn_DateTo")
            ' Example with one turn, TransDayDiff 2, DateFrom the 10th and DateTo the 17th:
            ' indulas from the 8th up to before the 11th, or from the 17th up to before the 20th.
            If ResTurnView.Count = 1 Then
                'Egy fordulónál kettő dátummal van szűrve
                GetTransStageViewRowFilter = "(indulas >= " & GetDateAddString(DateFrom, TransDayDiff * -1) & " AND indulas < " & GetDateAddString(DateFrom, 1) & ") OR " & _
                                                        "(indulas >= " & GetDateAddString(DateTo, 0) & " AND indulas < " & GetDateAddString(DateTo, TransDayDiff + 1) & ")"
            Else
                ' Case 0 is tested first. The last-turn case is compared at run time against the
                ' current turn count.
                Select Case ResTurnRowIndex
                    Case 0
                        'Első fordulónál mindkét dátummal van szűrve
                        GetTransStageViewRowFilter = "(indulas >= " & GetDateAddString(DateFrom, TransDayDiff * -1) & " AND indulas < " & GetDateAddString(DateFrom, 1) & ") OR " & _
                                                                "(indulas >= " & GetDateAddString(DateTo, 0) & " AND indulas < " & GetDateAddString(DateTo, 1) & ")"
                    ' Example with three turns, TransDayDiff 2 and DateTo on the 20th: indulas
                    ' from the 20th up to before the 23rd.
                    Case ResTurnView.Count - 1
                        'Utolsó fordulónál a visszfelé dátummal van szűrve
                        GetTransStageViewRowFilter = "indulas >= " & GetDateAddString(DateTo, 0) & " AND indulas < " & GetDateAddString(DateTo, TransDayDiff + 1)
                    Case Else
                        'Köztes fordulónál a visszfelé dátummal van szűrve
                        GetTransStageViewRowFilter = "indulas >= " & GetDateAddString(DateTo, 0) & " AND indulas < " & GetDateAddString(DateTo, 1)
                End Select
            End If
        End If
    End Function

    ''' <summary>
    ''' For each turn, filters details and stages to that turn, then adds each matching detail's
    ''' resdet_Person to PersonMax of every stage in the same transport group. A stage inside the
    ''' windows of several turns adds up across all of them; for example, details of 2 and 3 persons
    ''' give PersonMax 5.
    ''' </summary>
    Private Sub SetMaxHeadCountOnTransStageRows()
        Dim ResDetContRows() As ReservationDS.istReservationDetailContRow, TurnRowIndex As Integer, TransRowView, ResDetRowView As DataRowView
        For TurnRowIndex = 0 To ResTurnView.Count - 1
            ReservationDetailView.RowFilter = "resdet_progserv_UniId <> 0 AND resdet_transgroup_UniId > 0 " & _
                                              "AND resdet_resturn_UniId = " & ResTurnView(TurnRowIndex)("resturn_UniId").ToString
            TransStageView.RowFilter = GetTransStageViewRowFilter(TurnRowIndex)
            For Each TransRowView In TransStageView
                For Each ResDetRowView In ReservationDetailView
                    ' A detail counts only for stages of its own transport group.
                    If TransRowView("transgroup_UniId") = ResDetRowView("resdet_transgroup_UniId") Then
                        ResDetContRows = ReservationDS.istReservationDetailCont.Select("resdetcont_resdet_UniId = " & ResDetRowView("resdet_UniId").ToString & _
                                            " AND resdetcont_transcont_UniId = " & TransRowView("transcont_UniId").ToString & _
                                            " AND resdetcont_transstage_UniId = " & TransRowView("transstage_UniId").ToString)
                        TransRowView("PersonMax") += ResDetRowView("resdet_Person")
                    End If
                Next
            Next
        Next
        ' Removes the last turn's filter so the grid shows all stages again.
        TransStageView.RowFilter = ""
    End Sub

    ''' <summary>
    ''' Adds the head counts already booked in istReservationDetailCont to the Person column of the
    ''' matching stage rows.
    ''' </summary>
    Private Sub SetHeadCountOnBookedTransStageRows()
        Dim ResDetContDataRow As DataRow
        Dim TransRowFilter As String
        For Each ResDetContDataRow In ReservationDS.istReservationDetailCont.Select
            ' Only live rows that point to both a stage and a container are counted.
            If Not (ResDetContDataRow.RowState = DataRowState.Deleted) AndAlso (ResDetContDataRow("resdetcont_transstage_UniId") > 0 _
                And ResDetContDataRow("resdetcont_transcont_UniId") > 0) Then
                TransRowFilter = "transstage_UniId = " & ResDetContDataRow("resdetcont_transstage_UniId").ToString & _
                                   " AND transcont_UniId = " & ResDetContDataRow("resdetcont_transcont_UniId").ToString
                ' A booking whose stage is not among the loaded rows is deleted. Select returns an
                ' array, so deleting while looping over it is allowed.
                If ReservationDS.isvTransportCont.Select(TransRowFilter).Length = 0 Then
                    ResDetContDataRow.Delete()
                    Continue For
                End If
                ' Several bookings on the same stage add onto the first matching row.
                ReservationDS.isvTransportCont.Select(TransRowFilter)(0)("Person") += ResDetContDataRow("resdetcont_HeadCount")
            End If
        Next
        ' Makes the summed Person the Original version, which ValidateTransStageGridColumns uses
        ' as the already booked count.
        ReservationDS.isvTransportCont.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Shifts a date by whole or fractional days and formats it with Date2SqlStr for use in a
    ''' RowFilter.
    ''' </summary>
    Private Function GetDateAddString(ByVal DateTime As DateTime, ByVal Days As Double) As String
        Return Date2SqlStr(DateTime.AddDays(Days))
    End Function

    ''' <summary>
    ''' Gives one detail its share of a stage's head count: the smallest of its own persons, the
    ''' stage's requested count and what is still left. StageHeadCountRemaining goes down by the
    ''' amount taken. Example: 5 left and 3 persons gives 3, leaving 2. Then 4 persons takes 4,
    ''' leaving -2, and 2 is returned.
    ''' </summary>
    Private Function GetHeadCountOnStage(ByRef StageHeadCountRemaining As Short, ByVal ServiceHeadCount As Short, ByVal RequiredHeadCount As Short) As Short
        Dim ServiceHeadCountForStage As Short
        'Menetrend
        If ServiceHeadCount >= RequiredHeadCount Then ServiceHeadCountForStage = RequiredHeadCount Else ServiceHeadCountForStage = ServiceHeadCount
        'Csökkentjük a menetrendi térfogathoz szükséges fővel a térfogathoz szükséges teljes létszámot
        StageHeadCountRemaining = StageHeadCountRemaining - ServiceHeadCountForStage
        If StageHeadCountRemaining >= 0 Then
            Return ServiceHeadCountForStage
        Else
            ' Adding back gives the amount that was left before this call. Callers only call while
            ' it is above zero, because a negative remainder would otherwise be returned.
            Return StageHeadCountRemaining + ServiceHeadCountForStage
        End If
    End Function

    ''' <summary>
    ''' Writes each stage's Person count into istReservationDetailCont, handing it out over the
    ''' turn's matching details in view order. It widens the reservation dates to cover the booked
    ''' departures and arrivals, and removes bookings on stages set to zero.
    ''' </summary>
    Private Sub SaveTransportCont()
        Dim StageHeadCount As Short = 0
        Dim TransRowView As DataRowView, ResDetRowView As DataRowView, ResDetRow As ReservationDS.istReservationDetailRow, ResDetIndex As Integer, ProgServDataRows() As DataRow
        Dim ResDetContIndex As Integer, SameResDetContDataRows() As ReservationDS.istReservationDetailContRow
        For TurnRowIndex As Integer = 0 To ResTurnView.Count - 1
            ReservationDetailView.RowFilter = "resdet_progserv_UniId <> 0 AND resdet_transgroup_UniId > 0 " & _
                                              "AND resdet_resturn_UniId = " & ResTurnView(TurnRowIndex)("resturn_UniId").ToString
            TransStageView.RowFilter = GetTransStageViewRowFilter(TurnRowIndex)
            For Each TransRowView In TransStageView
                ' StageHeadCount is reset for each stage and used up by GetHeadCountOnStage across
                ' the details.
                If TransRowView("Person") > 0 Then
                    StageHeadCount = TransRowView("Person")
                    For Each ResDetRowView In ReservationDetailView
                        ' Skips details where servrule_Other is set and servrule_UniId is above 1.
                        If (TransRowView("transgroup_UniId") = ResDetRowView("resdet_transgroup_UniId")) And (Not (CType(ResDetRowView.Row, dsReservation.istReservationDetailRow).servrule_Other And (ResDetRowView("servrule_UniId") > 1))) Then
                            SameResDetContDataRows = ReservationDS.istReservationDetailCont.Select("resdetcont_resdet_UniId = " & ResDetRowView("resdet_UniId").ToString & _
                                                              " AND resdetcont_transcont_UniId = " & TransRowView("transcont_UniId").ToString & _
                                                              " AND resdetcont_transstage_UniId = " & TransRowView("transstage_UniId").ToString)
                            ' One booking row per detail, container and stage; an existing row is
                            ' updated instead of duplicated.
                            If SameResDetContDataRows.Length = 0 Then
                                'Ha még nem volt
                                If StageHeadCount > 0 Then
                                    'Új rekord hozzáadása
                                    ResDetContRow = ReservationDS.istReservationDetailCont.NewistReservationDetailContRow
                                    ResDetContRow.resdetcont_accomcont_UniId = 0
                                    ResDetContRow.resdetcont_Amount = 0
                                    ResDetContRow.resdetcont_resdet_UniId = ResDetRowView("resdet_UniId")
                                    ResDetContRow.resdetcont_HeadCount = GetHeadCountOnStage(StageHeadCount, ResDetRowView("resdet_Person"), TransRowView("Person"))
                                    ResDetContRow.resdetcont_transcont_UniId = TransRowView("transcont_UniId")
                                    ResDetContRow.resdetcont_transstage_UniId = TransRowView("transstage_UniId")
                                    ResDetContRow.transcont_DateTimeFrom = TransRowView("Indulas")
                                    ResDetContRow.transcont_DateTimeTo = TransRowView("transcont_DateTimeTo")
                                    ResDetContRow.city_Name_StageDeparture = TransRowView("city_Name_StageDeparture")
                                    ResDetContRow.city_Name_StageArrival = TransRowView("city_Name_StageArrival")
                                    ResDetContRow.transline_Number = TransRowView("Jaratszam")
                                    ResDetContRow.headcount_Name = ""
                                    ResDetContRow.resdetcont_Requested = 0
                                    ResDetContRow.resdetcont_Request = 0
                                    ResDetContRow.accomcont_Deleted = 0
                                    ResDetContRow.accomroomtype_accom_UniId = 0
                                    ResDetContRow.accomroomtype_UniId = 0
                                    ReservationDS.istReservationDetailCont.Rows.Add(ResDetContRow)
                                End If
                            Else
                                ' Once the stage's count is used up, existing bookings for the
                                ' remaining details are deleted.
                                If StageHeadCount > 0 Then
                                    'Ha volt, akkor kiegészítjuk
                                    SameResDetContDataRows(0)("resdetcont_HeadCount") = GetHeadCountOnStage(StageHeadCount, ResDetRowView("resdet_Person"), TransRowView("Person"))
                                Else
                                    'Törlés
                                    SameResDetContDataRows(0).Delete()
                                End If
                            End If
                        End If
                    Next
                    ' With a single booking view row, a transport-only reservation takes its dates
                    ' straight from this stage; otherwise the dates only grow to cover it.
                    If res_OnlyTransport.Checked Then
                        If Reservation.ReservationDetailContView.Count = 1 Then
                            Reservation.ParentTableCM.Current("res_DateFrom") = CDate(TransRowView("indulas")).Date
                            Reservation.ParentTableCM.Current("res_DateTo") = CDate(TransRowView("transcont_DateTimeTo")).Date
                        Else
                            If Reservation.ParentTableCM.Current("res_DateFrom") > CDate(TransRowView("indulas")).Date Then
                                'Amennyiben az ,,Mikortól'' nagyobb mint az új indulás dátum, akkor ,,mikortól''-nak az új indulás a dátuma
                                Reservation.ParentTableCM.Current("res_DateFrom") = CDate(TransRowView("indulas")).Date
                            End If
                            If Reservation.ParentTableCM.Current("res_DateTo") < CDate(TransRowView("transcont_DateTimeTo")).Date Then
                                'Amennyiben az ,,Meddig'' kisebb mint az új érkezés dátum, akkor ,,meddig''-nak az új érkezés dátum
                                Reservation.ParentTableCM.Current("res_DateTo") = CDate(TransRowView("transcont_DateTimeTo")).Date
                            End If
                        End If
                    Else
                        ' For normal reservations the dates only grow, comparing whole days.
                        If CDate(TransRowView("indulas")).Date < CDate(Reservation.ParentTableCM.Current("res_DateFrom")).Date Then
                            Reservation.ParentTableCM.Current("res_DateFrom") = CDate(TransRowView("indulas")).Date
                        End If
                        If CDate(TransRowView("transcont_DateTimeTo")).Date > CDate(Reservation.ParentTableCM.Current("res_DateTo")).Date Then
                            Reservation.ParentTableCM.Current("res_DateTo") = CDate(TransRowView("transcont_DateTimeTo")).Date
                        End If
                    End If
                    ' Recomputes the day count after each change to the dates.
                    Reservation.CountResDays()
                Else
                    ' A stage with no persons loses every booking on it, whatever the detail.
                    SameResDetContDataRows = ReservationDS.istReservationDetailCont.Select("resdetcont_transcont_UniId = " & TransRowView("transcont_UniId").ToString & _
                                                    " AND resdetcont_transstage_UniId = " & TransRowView("transstage_UniId").ToString)
                    For ResDetContIndex = 0 To SameResDetContDataRows.Length - 1
                        'Ha 0, akkor törlünk
                        ResDetContRow = SameResDetContDataRows(ResDetContIndex)
                        ResDetContRow.Delete()
                    Next
                End If
            Next
        Next
        ' Clears the last turn's filter so later users of TransStageView see all rows.
        TransStageView.RowFilter = ""
        ' Transport-only reservations keep the first turn and every detail in line with the
        ' reservation's final date range.
        If CType(Reservation.ParentTableCM.Current("res_OnlyTransport"), Boolean) Then
            ResTurnView(0).BeginEdit()
            ResTurnView(0)("resturn_DateFrom") = Reservation.ParentTableCM.Current("res_DateFrom")
            ResTurnView(0)("resturn_DateTo") = Reservation.ParentTableCM.Current("res_DateTo")
            ResTurnView(0).EndEdit()
            ' Only details whose dates differ from the turn's new dates are rewritten.
            ProgServDataRows = Reservation.ReservationDS.istReservationDetail.Select("resdet_DateFrom <> " & Date2SqlStr(ResTurnView(0)("resturn_DateFrom")) & _
                                                                     " OR resdet_DateTo <> " & Date2SqlStr(ResTurnView(0)("resturn_DateTo")))
            For ResDetIndex = 0 To ProgServDataRows.Length - 1
                ResDetRow = ProgServDataRows(ResDetIndex)
                ResDetRow.BeginEdit()
                ResDetRow.resdet_DateFrom = Reservation.ParentTableCM.Current("res_DateFrom")
                ResDetRow.resdet_DateTo = Reservation.ParentTableCM.Current("res_DateTo")
                ResDetRow.EndEdit()
            Next
        End If
        ' Both lookup tables are emptied, so LoadTransportStage must run again before the stage
        ' grid is used.
        ReservationDS.istProgramService.Rows.Clear()
        ReservationDS.isvTransportCont.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Checks the head count typed into the cell just left, then records the new current cell.
    ''' </summary>
    Private Sub ValidateTransStageGridColumns()
        Dim PersonOrig As Integer
        'Létszám megadása a közlekedési térfogatban
        If TransStageView.Count > TransStageRowNumber And TransStageColumnNumber = 7 Then
            ' Person cannot be higher than PersonMax; it is lowered to PersonMax and focus goes
            ' back to the cell.
            If TransStageView(TransStageRowNumber)("PersonMax") < TransStageView(TransStageRowNumber)("Person") Then
                MsgBox(GetMessage(501), MsgBoxStyle.Exclamation, "Foglalás")
                TransStageView(TransStageRowNumber)("Person") = TransStageView(TransStageRowNumber)("PersonMax")
                TransStageGrid.CurrentCell = New DataGridCell(TransStageRowNumber, TransStageColumnNumber)
            End If
            ' The Original Person is the count already booked, so only the increase is checked
            ' against free seats.
            PersonOrig = CInt(TransStageView(TransStageRowNumber).Row("Person", DataRowVersion.Original))
            ' Example: 2 already booked, 3 free, 7 entered: the increase of 5 is above 3, so
            ' Person becomes 5.
            If TransStageView(TransStageRowNumber)("transcont_Free") < TransStageView(TransStageRowNumber)("Person") - PersonOrig Then
                MsgBox(GetMessage(499), MsgBoxStyle.Exclamation, "Foglalás")
                TransStageView(TransStageRowNumber)("Person") = TransStageView(TransStageRowNumber)("transcont_Free") + PersonOrig
                TransStageGrid.CurrentCell = New DataGridCell(TransStageRowNumber, TransStageColumnNumber)
            End If
        End If
        ' After a correction, the current cell is the one focus was moved back to, so that cell is
        ' recorded.
        TransStageRowNumber = TransStageGrid.CurrentCell.RowNumber
        TransStageColumnNumber = TransStageGrid.CurrentCell.ColumnNumber
    End Sub


#End Region

    ''' <summary>
    ''' Passes False for all seven navigation button flags.
    ''' </summary>
    Private Sub daldelorService__InitializeDataForm()
        SetNaviButtons(False, False, False, False, False, False, False)
    End Sub

    ''' <summary>
    ''' The caption tells which step the form shows. Closing the services step either stays open for
    ''' the transport step or clears program services; closing the transport step saves the
    ''' bookings.
    ''' </summary>
    Private Sub daldelorService_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        ' A failed ServiceValidating keeps the form open.
        If Me.Text = "Szolgáltatások" And (ReservationDetailView.Count > 0 Or ResTurnView.Count > 0) Then
            If ServiceValidating() Then e.Cancel = True : Exit Sub
        End If
        ' If any detail needs transport, the form stays open and the transport panel is shown
        ' instead.
        If Me.Text = "Szolgáltatások" And ReservationDS.istReservationDetail.Select("resdet_transgroup_UniId > 0").Length > 0 Then
            ShowTransportPanel()
            e.Cancel = True
        ElseIf Me.Text = "Közlekedés" Then
            ' Checks whether any stage has persons, then removes the filter before
            ' SaveTransportCont sets its own.
            TransStageView.RowFilter = "Person > 0"
            If TransStageView.Count = 0 Then
                TransStageView.RowFilter = ""
                ' With nothing booked, the user must confirm; No is the default and keeps the form
                ' open. Yes goes on to save, which deletes the bookings on empty stages.
                If MsgBox(GetMessage(503), MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Foglalás") = MsgBoxResult.No Then e.Cancel = True : Exit Sub
            Else
                TransStageView.RowFilter = ""
            End If
            SaveTransportCont()
        Else
            ' Any other caption only clears the program services.
            ReservationDS.istProgramService.Rows.Clear()
        End If


    End Sub

    Private Sub ResDetCM_PositionChanged(ByVal Sender As Object, ByVal e As System.EventArgs) Handles ResDetCM.PositionChanged
        ActivateResDetGridColumns(Nothing)
    End Sub

    Private Sub ProgServCM_PositionChanged(ByVal Sender As Object, ByVal e As System.EventArgs) Handles ProgServCM.PositionChanged
        SetServPriceViewFilter()
    End Sub

    Private Sub ResDetGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResDetGrid.CurrentCellChanged
        ValidateResDetGridColumns()
    End Sub

    ''' <summary>
    ''' Each cell change checks the head count of the cell being left.
    ''' </summary>
    Private Sub TransStageGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransStageGrid.CurrentCellChanged
        ValidateTransStageGridColumns()
    End Sub

End Class
