' Backs a transport line's data form. It keeps the line grid's selection on a whole row, and it
' refreshes stations, timetables and departures when the record position moves. It also lets the
' user edit the line's stations. On save, the station order becomes stage rows, stage-group rows
' and head-count rows. Each table is kept in sync through its Exist flag: matching rows are
' flagged, missing rows are added, unflagged rows are deleted, and the table goes through its
' adapter inside the save transaction. Station editing runs in a cycle: open input, then save or
' cancel, then close input, which swaps the button sets and sets the main form's navigator state.
Imports CaltaVik
Imports CaltaVik.Functions
Imports C1.Win.C1Command
Imports C1.Win.C1Input
Imports CaltaVik.Enums
Imports CaltaVik.EventArgs


Partial Public Class daldelorTransportLine
    Inherits CaltaVik.DataForm

#Region " Formon kívüli Változók "
#End Region

#Region " Form Eseménykezelők "

    ''' <summary>
    ''' Keeps the grid in whole-row selection: when lines exist, the current row is selected and the
    ''' current cell is moved back to column 0. Then the timetable binding is resumed and the
    ''' timetable views are rebuilt for the newly current line.
    ''' </summary>
    Private Sub TransLineGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransLineGrid.CurrentCellChanged
        If ParentTableCM.Count > 0 Then
            TransLineGrid.Select(TransLineGrid.CurrentRowIndex)
            TransLineGrid.CurrentCell = New DataGridCell(TransLineGrid.CurrentRowIndex, 0)
        End If

        'timetable
        transTimeTableCM.ResumeBinding()
        RefreshTransTimeTableView()
        RefreshDgTimeTableDetail()
        AddDefaultTransTimeTableRow()
        ' Redraws the timetable combo so it shows the values of the rebuilt timetable rows.
        cbTtt_UniId.Refresh()


    End Sub

#End Region

#Region " Form Eseményei "

    ''' <summary>
    ''' Runs when the form's record position moves. The station-dependent state, the timetable views
    ''' and the departure list are reloaded for the new line.
    ''' </summary>
    Private Sub daldelorTransportLine__PositonChanged() Handles Me._PositonChanged

        'Stations
        TransStationCM_PositionChanged(Me, Nothing)

        'timetable
        transTimeTableCM.ResumeBinding()
        RefreshTransTimeTableView()
        RefreshDgTimeTableDetail()
        AddDefaultTransTimeTableRow()

        'Cont

        TransContCM.Refresh()

    End Sub


    'timetable

    Private Sub daldelorTransportLine__Saveing(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saveing
        ' Builds the line's dependent tables from the station order. Stages come first, then stage
        ' groups that refer to stage ids, then head counts per numbered stage and departure. After
        ' that the timetables and departures are saved. Each adapter call is enlisted in the
        ' save's transaction so a failure can roll back together with the line.
        Dim drIstTransportHeadCountRow As TransportLineDS.istTransportHeadCountRow, drIstTransportHeadCountRows() As TransportLineDS.istTransportHeadCountRow
        Dim drIstTransportStageGroupRow As TransportLineDS.istTransportStageGroupRow, drIstTransportStageGroupRows() As TransportLineDS.istTransportStageGroupRow
        Dim drIstTransportStageRow As TransportLineDS.istTransportStageRow, drIstTransportStageRows() As TransportLineDS.istTransportStageRow
        Dim iDeparture As Short, iArrival As Short, i As Integer
        Dim iTs As Short, iTc As Short
        ' With stage mode on, every ordered station pair (departure index lower than arrival
        ' index) gets a stage. Only adjacent pairs get a leg number, equal to the arrival index.
        ' For stations A, B, C this gives A-B numbered 1, B-C numbered 2, and A-C numbered 0.
        If transline_UseStageCont.Checked Then
            For iDeparture = 0 To TransStationCM.Count - 2
                For iArrival = iDeparture + 1 To TransStationCM.Count - 1
                    drIstTransportStageRows = Me.TransportLineDS.istTransportStage.Select("transstage_transstation_UniId_Departure = " & TransStationView.Item(iDeparture).Item("transstation_UniId").ToString & " AND transstage_transstation_UniId_Arrival = " & TransStationView.Item(iArrival).Item("transstation_UniId").ToString)
                    ' A non-zero Length converts to True, so this branch runs when any stage
                    ' already exists for the pair.
                    If Not drIstTransportStageRows Is Nothing AndAlso drIstTransportStageRows.Length Then
                        drIstTransportStageRows(0).transstage_Exist = True
                        ' Accepting right after setting Exist keeps the flag out of the changes
                        ' sent to the database. Only a Number change made below then marks the row
                        ' as modified.
                        drIstTransportStageRows(0).AcceptChanges()
                        If iArrival = iDeparture + 1 And Not drIstTransportStageRows(0).transstage_Number = iArrival Then
                            drIstTransportStageRows(0).transstage_Number = iArrival
                        End If
                        ' Non-adjacent stages are forced to Number 0, which later filters and the
                        ' head counts use to tell them apart from legs.
                        If Not iArrival = iDeparture + 1 And Not drIstTransportStageRows(0).transstage_Number = 0 Then
                            drIstTransportStageRows(0).transstage_Number = 0
                        End If
                    Else
                        drIstTransportStageRow = Me.TransportLineDS.istTransportStage.NewistTransportStageRow
                        If iArrival = iDeparture + 1 And Not drIstTransportStageRow.transstage_Number = iArrival Then
                            drIstTransportStageRow.transstage_Number = iArrival
                        End If
                        drIstTransportStageRow.transstage_Exist = True
                        drIstTransportStageRow.transstage_transstation_UniId_Departure = TransStationView.Item(iDeparture).Item("transstation_UniId")
                        drIstTransportStageRow.transstage_transstation_UniId_Arrival = TransStationView.Item(iArrival).Item("transstation_UniId")
                        Me.TransportLineDS.istTransportStage.Rows.Add(drIstTransportStageRow)
                    End If
                Next
            Next
        Else
            ' Without stage mode, only one stage is kept: from the first station to the last,
            ' numbered 1.
            drIstTransportStageRows = Me.TransportLineDS.istTransportStage.Select("transstage_transstation_UniId_Departure = " & TransStationView.Item(0).Item("transstation_UniId").ToString & " AND transstage_transstation_UniId_Arrival = " & TransStationView.Item(TransStationCM.Count - 1).Item("transstation_UniId").ToString)
            If Not drIstTransportStageRows Is Nothing AndAlso drIstTransportStageRows.Length Then
                drIstTransportStageRows(0).transstage_Exist = True
                drIstTransportStageRows(0).AcceptChanges()
                If Not drIstTransportStageRows(0).transstage_Number = 1 Then
                    drIstTransportStageRows(0).transstage_Number = 1
                End If
            Else
                drIstTransportStageRow = Me.TransportLineDS.istTransportStage.NewistTransportStageRow
                If Not drIstTransportStageRow.transstage_Number = 1 Then
                    drIstTransportStageRow.transstage_Number = 1
                End If
                drIstTransportStageRow.transstage_Exist = True
                drIstTransportStageRow.transstage_transstation_UniId_Departure = TransStationView.Item(0).Item("transstation_UniId")
                drIstTransportStageRow.transstage_transstation_UniId_Arrival = TransStationView.Item(TransStationCM.Count - 1).Item("transstation_UniId")
                Me.TransportLineDS.istTransportStage.Rows.Add(drIstTransportStageRow)
            End If
        End If

        ' Any stage not flagged in the pass above no longer matches a station pair of the current
        ' order, so it is marked for deletion.
        For Each drIstTransportStageRow In Me.TransportLineDS.istTransportStage.Rows
            If Not drIstTransportStageRow.transstage_Exist Then
                drIstTransportStageRow.Delete()
            End If
        Next
        TransStageDA.InsertCommand.Transaction = e.Transaction
        TransStageDA.UpdateCommand.Transaction = e.Transaction
        TransStageDA.DeleteCommand.Transaction = e.Transaction
        TransStageDA.Update(Me.TransportLineDS.istTransportStage)
        Me.TransportLineDS.istTransportStageGroup.AcceptChanges()

        ' Each stage is grouped with the legs it covers. The lower bound is the number of the leg
        ' that starts at the stage's departure station, and the upper bound is the number of the
        ' leg that ends at its arrival station. For A-C over A, B, C the leg from A is 1 and the
        ' leg to C is 2, so the groups are (A-C, A-B) and (A-C, B-C). An adjacent stage groups
        ' only with itself.
        If transline_UseStageCont.Checked Then
            For Each drIstTransportStageRow In Me.TransportLineDS.istTransportStage.Rows
                ' Departure is always before arrival in the station order, so a numbered leg
                ' starting at the departure and a numbered leg ending at the arrival both exist
                ' for each stage the loops above built.
                TransStageView.RowFilter = "transstage_Number >= " & Me.TransportLineDS.istTransportStage.Select("transstage_Number > 0 AND transstage_transstation_UniId_Departure = " & drIstTransportStageRow.transstage_transstation_UniId_Departure.ToString)(0).Item("transstage_Number").ToString & " AND transstage_Number <= " & Me.TransportLineDS.istTransportStage.Select("transstage_Number > 0 AND transstage_transstation_UniId_Arrival = " & drIstTransportStageRow.transstage_transstation_UniId_Arrival.ToString)(0).Item("transstage_Number").ToString
                For i = 0 To TransStageView.Count - 1
                    drIstTransportStageGroupRows = Me.TransportLineDS.istTransportStageGroup.Select("transstagegroup_transstage_UniId_Main = " & drIstTransportStageRow.transstage_UniId.ToString & " AND transstagegroup_transstage_UniId_Sub = " & TransStageView.Item(i).Item("transstage_UniId").ToString)
                    If Not drIstTransportStageGroupRows Is Nothing AndAlso drIstTransportStageGroupRows.Length Then
                        drIstTransportStageGroupRows(0).transstagegroup_Exist = True
                        drIstTransportStageGroupRows(0).AcceptChanges()
                    Else
                        drIstTransportStageGroupRow = Me.TransportLineDS.istTransportStageGroup.NewistTransportStageGroupRow
                        drIstTransportStageGroupRow.transstagegroup_transstage_UniId_Main = drIstTransportStageRow.transstage_UniId
                        drIstTransportStageGroupRow.transstagegroup_transstage_UniId_Sub = TransStageView.Item(i).Item("transstage_UniId")
                        drIstTransportStageGroupRow.transstagegroup_Exist = True
                        Me.TransportLineDS.istTransportStageGroup.Rows.Add(drIstTransportStageGroupRow)
                    End If
                Next
            Next
        Else
            ' Without stage mode, one group is kept, linking the first row of the stage view to
            ' its last.
            drIstTransportStageGroupRows = Me.TransportLineDS.istTransportStageGroup.Select("transstagegroup_transstage_UniId_Main = " & TransStageView.Item(0).Item("transstage_UniId").ToString & " AND transstagegroup_transstage_UniId_Sub = " & TransStageView.Item(TransStageView.Count - 1).Item("transstage_UniId").ToString)
            If Not drIstTransportStageGroupRows Is Nothing AndAlso drIstTransportStageGroupRows.Length Then
                drIstTransportStageGroupRows(0).transstagegroup_Exist = True
                drIstTransportStageGroupRows(0).AcceptChanges()
            Else
                drIstTransportStageGroupRow = Me.TransportLineDS.istTransportStageGroup.NewistTransportStageGroupRow
                drIstTransportStageGroupRow.transstagegroup_transstage_UniId_Main = TransStageView.Item(0).Item("transstage_UniId")
                drIstTransportStageGroupRow.transstagegroup_transstage_UniId_Sub = TransStageView.Item(TransStageView.Count - 1).Item("transstage_UniId")
                drIstTransportStageGroupRow.transstagegroup_Exist = True
                Me.TransportLineDS.istTransportStageGroup.Rows.Add(drIstTransportStageGroupRow)
            End If
        End If

        ' Unflagged groups are no longer covered by any stage and are removed before the update.
        For Each drIstTransportStageGroupRow In Me.TransportLineDS.istTransportStageGroup.Rows
            If Not drIstTransportStageGroupRow.transstagegroup_Exist Then
                drIstTransportStageGroupRow.Delete()
            End If
        Next
        TransStageGroupDA.InsertCommand.Transaction = e.Transaction
        TransStageGroupDA.UpdateCommand.Transaction = e.Transaction
        TransStageGroupDA.DeleteCommand.Transaction = e.Transaction
        TransStageGroupDA.Update(Me.TransportLineDS.istTransportStageGroup)
        Me.TransportLineDS.istTransportStageGroup.AcceptChanges()

        ' The departures the form has sent (deleted ones too) are accepted before the head counts read them.
        Me.TransportLineDS.istTransportCont.AcceptChanges()
        ' Head counts are kept only for numbered legs. Spanning stages with Number 0 get none.
        TransStageView.RowFilter = "transstage_Number > 0"

        ' Every leg is paired with every departure row. A missing pair gets a new head count with
        ' nothing booked, and an existing pair is only flagged, so its booked count is kept.
        For iTs = 0 To TransStageView.Count - 1
            For iTc = 0 To Me.TransportLineDS.istTransportCont.Rows.Count - 1
                drIstTransportHeadCountRows = Me.TransportLineDS.istTransportHeadCount.Select("transheadcount_transstage_UniId = " & TransStageView.Item(iTs).Item("transstage_UniId").ToString & " AND transheadcount_transcont_UniId = " & Me.TransportLineDS.istTransportCont.Rows(iTc).Item("transcont_UniId").ToString)
                If Not drIstTransportHeadCountRows Is Nothing AndAlso drIstTransportHeadCountRows.Length Then
                    drIstTransportHeadCountRows(0).transheadcount_Exist = True
                    drIstTransportHeadCountRows(0).AcceptChanges()
                Else
                    drIstTransportHeadCountRow = Me.TransportLineDS.istTransportHeadCount.NewistTransportHeadCountRow
                    drIstTransportHeadCountRow.transheadcount_Booked = 0
                    drIstTransportHeadCountRow.transheadcount_transstage_UniId = TransStageView.Item(iTs).Item("transstage_UniId")
                    drIstTransportHeadCountRow.transheadcount_transcont_UniId = Me.TransportLineDS.istTransportCont.Rows(iTc).Item("transcont_UniId")
                    drIstTransportHeadCountRow.transheadcount_Exist = True
                    Me.TransportLineDS.istTransportHeadCount.Rows.Add(drIstTransportHeadCountRow)
                End If
            Next
        Next

        ' Head counts for legs or departures that have gone are deleted.
        For Each drIstTransportHeadCountRow In Me.TransportLineDS.istTransportHeadCount.Rows
            If Not drIstTransportHeadCountRow.transheadcount_Exist Then
                drIstTransportHeadCountRow.Delete()
            End If
        Next

        TransHeadCountDA.InsertCommand.Transaction = e.Transaction
        TransHeadCountDA.UpdateCommand.Transaction = e.Transaction
        TransHeadCountDA.DeleteCommand.Transaction = e.Transaction
        TransHeadCountDA.Update(Me.TransportLineDS.istTransportHeadCount)
        Me.TransportLineDS.istTransportStageGroup.AcceptChanges()
        ' All Exist flags are reset and the reset is accepted so it is not a pending change. The
        ' next save then starts with every row unflagged and flags only what still matches.
        For Each drIstTransportStageRow In Me.TransportLineDS.istTransportStage.Rows
            drIstTransportStageRow.transstage_Exist = False
        Next
        Me.TransportLineDS.istTransportStage.AcceptChanges()
        For Each drIstTransportStageGroupRow In Me.TransportLineDS.istTransportStageGroup.Rows
            drIstTransportStageGroupRow.transstagegroup_Exist = False
        Next
        Me.TransportLineDS.istTransportStageGroup.AcceptChanges()
        For Each drIstTransportHeadCountRow In Me.TransportLineDS.istTransportHeadCount.Rows
            drIstTransportHeadCountRow.transheadcount_Exist = False
        Next
        Me.TransportLineDS.istTransportHeadCount.AcceptChanges()


        ' Timetables are saved after stages, after the stage tables are settled. The form has sent the
        ' departures already (AutoSave): what is left to send of them is the timetable keys set below.
        SaveTransTimeTable(e)

        ' Detail rows are saved after their timetables, after the stage tables are settled.
        SaveTransTimeTableDetail(e)

        TransContDA.Update(Me.TransportLineDS.istTransportCont)

    End Sub

    ''' <summary>
    ''' Keeps a single selected row in the line grid by unselecting every row except the current
    ''' one.
    ''' </summary>
    Private Sub daldelorTransportLine__Step() Handles Me._Step
        For i As Short = 0 To ParentTableCM.Count - 1
            If i <> TransLineGrid.CurrentRowIndex Then
                TransLineGrid.UnSelect(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' After a successful save, the display column of the parent row takes the type combo's text.
    ''' Accepting the parent table keeps that display-only change from counting as an edit.
    ''' </summary>
    Private Sub daldelorTransportLine__Saved(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saved
        ParentTableCM.Current("transtype_Name") = n_transline_transtype_UniId.Text
        ParentView.Table.AcceptChanges()
    End Sub

#End Region

#Region " Form Műveletek "

#Region " TransStationTabPage "

    ''' <summary>
    ''' Refused while passengers sit on seats. Otherwise a station row is appended and the input
    ''' opens in inserting mode with the country and region combos reset to 0.
    ''' </summary>
    Private Sub TransStation_AddNewBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransStation_AddNewBTN.Click
        If IsPassengersOnSeats() Then
            MsgBox(MSG_PASSENGERS_ON_SEATS, MsgBoxStyle.Exclamation, "Közlekedés")
            Exit Sub
        End If
        ' AllowNew is opened just for this AddNew and closed with the input (CloseInputTransStation), as for departures:
        ' the read-only grid over an empty list that takes new rows fails on a click (Mono).
        TransStationView.AllowNew = True
        TransStationCM.AddNew()
        OpenInputTransStation()
        n_transstation_country_UniId.SelectedValue = 0
        n_transstation_region_UniId.SelectedValue = 0
        TransStation_State = FormStates.Inserting
        ' The new row is already counted, so its number is its 1-based position at the end. With
        ' three stations it gets 4.
        TransStationCM.Current.Item("transstation_Number") = TransStationCM.Count
        n_transstation_country_UniId.Focus()

        'timetable

        AddNewTransTimeTableDetailToTranstation()
    End Sub

    ''' <summary>
    ''' Same seat check as adding. The current station then opens for editing.
    ''' </summary>
    Private Sub TransStation_ModifyBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransStation_ModifyBTN.Click
        If IsPassengersOnSeats() Then
            MsgBox(MSG_PASSENGERS_ON_SEATS, MsgBoxStyle.Exclamation, "Közlekedés")
            Exit Sub
        End If
        OpenInputTransStation()
        TransStation_State = FormStates.Modifing
        n_transstation_country_UniId.Focus()
    End Sub


    ''' <summary>
    ''' Deleting is refused in two cases: when passengers sit on seats, or when any stage departing
    ''' from or arriving at this station has a head count with bookings.
    ''' </summary>
    Private Sub TransStation_DeleteBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransStation_DeleteBTN.Click
        Dim bExist As Boolean = True
        If IsPassengersOnSeats() Then
            MsgBox(MSG_PASSENGERS_ON_SEATS, MsgBoxStyle.Exclamation, "Közlekedés")
            Exit Sub
        End If
        Dim drIstTransportStageRows() As TransportLineDS.istTransportStageRow = Me.TransportLineDS.istTransportStage.Select("transstage_transstation_UniId_Departure = " & TransStationCM.Current.Item("transstation_UniId").ToString & " OR transstage_transstation_UniId_arrival = " & TransStationCM.Current.Item("transstation_UniId").ToString)
        Dim iStage As Short, i As Integer
        If Not drIstTransportStageRows Is Nothing Then
            For iStage = 0 To CShort(drIstTransportStageRows.Length - 1)
                If Me.TransportLineDS.istTransportHeadCount.Select("transheadcount_Booked > 0 AND transheadcount_transstage_UniId = " & drIstTransportStageRows(iStage).transstage_UniId.ToString).Length > 0 Then
                    bExist = False
                    Exit For
                End If
            Next

        End If
        If Not bExist Then
            MsgBox(CaltaVik.Globals.GetMessage(479), MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        ' The confirmation defaults to No. Timetable details for the station are removed first,
        ' while the station is still current.
        If MsgBox(CaltaVik.Globals.GetMessage(156), MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, Me.Text) = MsgBoxResult.Yes Then
            DeleteTimeTableDetailWithTransStation()
            TransStationCM.RemoveAt(TransStationCM.Position)
            ' Stations are renumbered 1..n in view order to close the gap. Deleting the 2nd of 4
            ' leaves numbers 1, 2, 3.
            For i = 0 To TransStationView.Count - 1
                TransStationView.Item(i).Item("transstation_Number") = i + 1
            Next

            If TransStationCM.Count = 0 Then
                TransStation_ModifyBTN.Enabled = False
                TransStation_DeleteBTN.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Drops the pending edit (including a row just added) and restores the non-editing buttons.
    ''' </summary>
    Private Sub TransStation_CancelBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransStation_CancelBTN.Click
        ClearTransStationErrors()
        TransStationCM.CancelCurrentEdit()
        CloseInputTransStation()
    End Sub

    Private Sub ClearTransStationErrors()
        ErrorProvider.SetError(n_transstation_country_UniId, "")
        ErrorProvider.SetError(n_transstation_region_UniId, "")
        ErrorProvider.SetError(n_transstation_city_UniId, "")
        ErrorProvider.SetError(n_transstation_airport_UniId, "")
    End Sub

    ''' <summary>
    ''' The city is always required. The airport must be chosen from the list, but value 0 (none) is
    ''' rejected only for transport type 1.
    ''' </summary>
    Private Sub TransStation_SaveBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransStation_SaveBTN.Click
        Dim bIsValidated As Boolean = True
        ClearTransStationErrors()

        If IsNothing(n_transstation_city_UniId.SelectedValue) Then
            ErrorProvider.SetError(n_transstation_city_UniId, "Kérem válasszon ki egy érvényes várost!")
            bIsValidated = False
        End If

        If IsNothing(n_transstation_airport_UniId.SelectedValue) Then
            ErrorProvider.SetError(n_transstation_airport_UniId, "Kérem válasszon ki egy érvényes légikikötőt!")
            bIsValidated = False
        End If

        If n_transstation_city_UniId.SelectedValue = 0 Then
            ErrorProvider.SetError(n_transstation_city_UniId, GetMessage(325))
            bIsValidated = False
        End If

        If n_transstation_airport_UniId.SelectedValue = 0 And n_transline_transtype_UniId.SelectedValue = 1 Then
            ErrorProvider.SetError(n_transstation_airport_UniId, GetMessage(324))
            bIsValidated = False
        End If

        If bIsValidated Then
            ' The display names are copied from the combos into the row, because the grid shows
            ' them as columns of the station row. An airport of 0 shows as empty.
            TransStationCM.Current("city_Name") = n_transstation_city_UniId.Text
            TransStationCM.Current("airport_Name") = IIf(n_transstation_airport_UniId.SelectedValue = 0, "", n_transstation_airport_UniId.Text)
            TransStationCM.EndCurrentEdit()
            CloseInputTransStation()

            Dim drDetailsRows() As DataRow
            Dim drTSV As DataRowView

            ' Every station's current name and city are pushed into the timetable detail rows that
            ' refer to it. The station's id is also copied into its Original id column.
            For Each drTSV In TransStationView

                drDetailsRows = Me.TransportLineDS.istTransportTimeTableDetail.Select("tttdet_transstation_UniId=" & drTSV.Item("transstation_UniId"))
                For Each dr As DataRow In drDetailsRows
                    dr.Item("transstation_Name") = drTSV.Item("transstation_Name")
                    dr.Item("city_Name") = drTSV.Item("city_Name")
                    dr.EndEdit()
                Next
                drTSV.Item("Original_transstation_UniId") = drTSV.Item("transstation_UniId")
                drTSV.EndEdit()
            Next
        End If

    End Sub

    ''' <summary>
    ''' Switches the station tab into editing: the save and cancel buttons replace add, modify and
    ''' delete, the navigator is locked in editing state, and the departure buttons are disabled so
    ''' the two lists are not edited at once.
    ''' </summary>
    Private Sub OpenInputTransStation()
        TransStation_AddNewBTN.Visible = False
        TransStation_ModifyBTN.Visible = False
        TransStation_DeleteBTN.Visible = False
        TransStation_SaveBTN.Visible = True
        TransStation_CancelBTN.Visible = True
        CType(Me.MdiParent, MainForm).NavigatorState = FormStates.Editing

        'Disable T_TRANSCONT_VIEW
        TransCont_AddNewBTN.Enabled = False
        TransCont_ModifyBTN.Enabled = False
        TransCont_MultipleBTN.Enabled = False
        TransCont_DeleteBTN.Enabled = False

        OpenCloseInput(TransStation_TabPage, True, "INPUT", "CONTROL")
    End Sub

    ''' <summary>
    ''' Reverses the editing mode. Modify and delete come back only when there is something to act
    ''' on, and the navigator returns to the form's own state.
    ''' </summary>
    Private Sub CloseInputTransStation()
        TransStation_AddNewBTN.Enabled = True
        If Me.TransStationCM.Count > 0 Then
            TransStation_ModifyBTN.Enabled = True
            TransStation_DeleteBTN.Enabled = True
        Else
            TransStation_ModifyBTN.Enabled = False
            TransStation_DeleteBTN.Enabled = False
        End If
        TransStation_AddNewBTN.Visible = True
        TransStation_ModifyBTN.Visible = True
        TransStation_DeleteBTN.Visible = True
        TransStation_SaveBTN.Visible = False
        TransStation_CancelBTN.Visible = False
        CType(Me.MdiParent, MainForm).NavigatorState = FormState

        'Enabled T_TRANSCONT_VIEW
        TransCont_AddNewBTN.Enabled = True
        ' The departure modify, multiple and delete buttons are re-enabled only when departures
        ' exist.
        If Me.TransContCM.Count > 0 Then
            TransCont_ModifyBTN.Enabled = True
            TransCont_MultipleBTN.Enabled = True
            TransCont_DeleteBTN.Enabled = True
        End If

        TransStation_State = FormStates.Unknown
        ' AllowNew is closed again, as the add handler needs.
        TransStationView.AllowNew = False

        ' The combo filters set by a country choice are lifted, so every region, city and airport
        ' shows again.
        TransStation_AirportView.RowFilter = ""
        TransStation_CityView.RowFilter = ""

        TransStation_RegionView.RowFilter = ""
        TransStationCM.Refresh()
        ' Re-running the position handler reloads the station-dependent state from the committed
        ' or restored row.
        TransStationCM_PositionChanged(Me, Nothing)

        OpenCloseInput(TransStation_TabPage, False, "INPUT", "CONTROL")
    End Sub


    ''' <summary>
    ''' Narrows the region, city and airport lists to the chosen country. This only happens during
    ''' insert or modify, so a change from binding while browsing does nothing.
    ''' </summary>
    Private Sub n_transstation_country_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_transstation_country_UniId.SelectedValueChanged
        If IsNothing(n_transstation_country_UniId.SelectedValue) Then Exit Sub
        If Not TransStation_State = FormStates.Inserting And Not TransStation_State = FormStates.Modifing Then
            Exit Sub
        End If
        ' Updates to the three dependent combos are suspended while their filters and values
        ' change, and resumed at the end.
        n_transstation_region_UniId.BeginUpdate()
        n_transstation_city_UniId.BeginUpdate()
        n_transstation_airport_UniId.BeginUpdate()
        If n_transstation_country_UniId.SelectedValue = 0 Then
            TransStation_RegionView.RowFilter = ""
            TransStation_CityView.RowFilter = ""
            TransStation_AirportView.RowFilter = ""
        Else
            ' Each filter keeps the row with id 0 (none), so resetting the combo to 0 below always
            ' finds a row.
            TransStation_RegionView.RowFilter = "region_UniId = 0 OR country_UniId = " & n_transstation_country_UniId.SelectedValue.ToString
            TransStation_CityView.RowFilter = "city_UniId = 0 OR country_UniId = " & n_transstation_country_UniId.SelectedValue.ToString
            TransStation_AirportView.RowFilter = "airport_UniId = 0 OR country_UniId = " & n_transstation_country_UniId.SelectedValue.ToString
        End If
        n_transstation_region_UniId.SelectedValue = 0
        n_transstation_city_UniId.SelectedValue = 0
        n_transstation_airport_UniId.SelectedValue = 0
        n_transstation_region_UniId.EndUpdate()
        n_transstation_city_UniId.EndUpdate()
        n_transstation_airport_UniId.EndUpdate()
    End Sub

#End Region

#End Region

End Class
