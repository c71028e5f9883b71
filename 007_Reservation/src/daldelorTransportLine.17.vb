' Manages a transport line's timetables and their per-station detail rows on a data-bound form,
' and checks the B2C contingent amount. Editing runs as a cycle. AddNew or Modify opens the tab's
' inputs and shows only Save and Cancel. Save checks the name, commits the bound edits and records
' each timetable's current key in Original_ttt_UniId, while Cancel rolls the edits back. When the
' form writes to the database, SaveTransTimeTable(e) stores the timetables inside the caller's
' transaction and moves detail and contingent rows from each recorded key to the stored key, then
' moves detail rows' station keys the same way. SaveTransTimeTableDetail depends on that remapping
' having run before it. Each position change of the timetable list filters the detail and
' timetable views again, with a flag that blocks nested calls.
Imports system.drawing
Imports system.windows.forms
Imports system.data
Imports system.data.sqlClient
Imports system.collections
Imports system.ComponentModel
Imports C1.Win.C1List
Imports C1.Win.C1Input
Imports CaltaVik.Enums
Imports CaltaVik.EventArgs
Imports CaltaVik


Partial Public Class daldelorTransportLine
    Inherits CaltaVik.DataForm
#Region "Languages"
    ''' <summary>
    ''' Set on the name box by CheckErrors when the name is empty, which blocks the save.
    ''' </summary>
    Private Const MSG_TIMETABLE_NAME_IS_EMPTY As String = "A menetrend neve nincs kitöltve!"
    ''' <summary>
    ''' Shown by DeleteTransTimeTable instead of removing a timetable that a contingent row still
    ''' refers to.
    ''' </summary>
    Private Const MSG_TRANSTIMETABLE_ON_TRANSCONT As String = "A menetrend már közlekedés kontingenshez van rendelve, ezért nem törölhető!"
#End Region

    ''' <summary>
    ''' The B2C check puts its error on the amount box rather than on the B2C box, so it is cleared
    ''' here as well as in the B2C Validated handler.
    ''' </summary>
    Private Sub transcont_B2B_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles transcont_B2B.Validated
        Me.ErrorProvider.SetError(transcont_Amount, "")
    End Sub

    ''' <summary>
    ''' Cancelling keeps focus in the B2C box until its value is no larger than the amount. For
    ''' example, B2C 12 against an amount of 10 is refused, while 10 against 10 passes.
    ''' </summary>
    Private Sub transcont_B2C_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles transcont_B2C.Validating
        '---- B2C kontingens nem lehet nagyobb mint szállás kontinigens.
        If transcont_B2C.Value > transcont_Amount.Value Then
            Me.ErrorProvider.SetError(transcont_Amount, "A B2C kontingens nem lehet nagyobb mint szállás kontinigens.")
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub transcont_B2C_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles transcont_B2C.Validated
        Me.ErrorProvider.SetError(transcont_Amount, "")
    End Sub

    ''' <summary>
    ''' The id is put into the SQL text by string replacement, and any value above zero returned by
    ''' the scalar query means the line is used.
    ''' </summary>
    Private Function IsTransportLineInGroup(ByVal transline_UniId As Integer) As Boolean
        Dim sSql As String = SQL_IS_TRANSPORTLINE_IN_GROUP
        sSql = sSql.Replace("@transline_UniId", transline_UniId)
        Return (CaltaVik.Globals.ExecuteScalar(sSql, Me.Connection, False) > 0)
    End Function
    ''' <summary>
    ''' Works like IsTransportLineInGroup, with the reservation query.
    ''' </summary>
    Private Function IsTransportLineOnReservation(ByVal transline_UniId As Integer) As Boolean
        Dim sSql As String = SQL_IS_TRANSPORTLINE_ON_RESERVATION
        sSql = sSql.Replace("@transline_UniId", transline_UniId)
        Return (CaltaVik.Globals.ExecuteScalar(sSql, Me.Connection, False) > 0)
    End Function
    Private Sub SetControlsStateOnPassengers()
        ' Nem lehet módosítani, ha van foglalás az adott buszon
        transline_UseStageCont.Enabled = Not IsPassengersOnSeats()
        ' The transport type is locked by the same rule as the stage-contingent flag.
        n_transline_transtype_UniId.Enabled = Not IsPassengersOnSeats()
    End Sub
    ''' <summary>
    ''' Runs the query for the current line once per headcount row and ORs the results. With no
    ''' headcount rows, no query runs and the result is False.
    ''' </summary>
    Private Function IsPassengersOnSeats() As Boolean
        Dim bResult As Boolean = False
        For Each dsrCurrent As System.Data.DataRow In TransportLineDS.istTransportHeadCount.Rows
            Dim strSQL As String = SqlPassengersOnSeats
            strSQL = strSQL.Replace("@transline_UniId", ParentTableCM.Current("transline_UniId"))
            bResult = bResult Or (CaltaVik.Globals.ExecuteScalar(strSQL, Me.Connection, False) > 0)
        Next
        Return bResult
    End Function
    ''' <summary>
    ''' Works like IsPassengersOnSeats, but keys the query by the given contingent. It also returns
    ''' False when there are no headcount rows.
    ''' </summary>
    Private Function IsPassengersOnSeatsByTransportCont(ByVal transcont_UniId As Integer) As Boolean
        Dim bResult As Boolean = False
        For Each dsrCurrent As System.Data.DataRow In TransportLineDS.istTransportHeadCount.Rows
            Dim strSQL As String = SqlPassengersOnSeatsByTransportCont
            strSQL = strSQL.Replace("@transcont_UniId", transcont_UniId)
            bResult = bResult Or (CaltaVik.Globals.ExecuteScalar(strSQL, Me.Connection, False) > 0)
        Next
        Return bResult
    End Function
    ''' <summary>
    ''' Hides add, modify and delete so no second edit can start, and puts the parent navigator into
    ''' modify state until CloseInputTransTimeTable restores the form's own state.
    ''' </summary>
    Private Sub OpenInputTransTimeTable()
        Me.TransTimeTable_AddNewBTN.Visible = False
        Me.TransTimeTable_ModifyBTN.Visible = False
        Me.TransTimeTable_DeleteBTN.Visible = False
        Me.TransTimeTable_SaveBTN.Visible = True
        Me.TransTimeTable_CancelBTN.Visible = True
        Me.MdiParent.NavigatorState = CaltaVik.Enums.FormStates.FS_MODIFY
        CaltaVik.Globals.OpenCloseInput(Me.TransTimeTable_TabPage, True, "INPUT", "CONTROL")
    End Sub
    ''' <summary>
    ''' Modify and delete are enabled only when the timetable list has rows. The contingent buttons
    ''' are switched back on only when contingents exist, and are otherwise left as they were.
    ''' </summary>
    Private Sub CloseInputTransTimeTable()
        Me.TransTimeTable_AddNewBTN.Enabled = True
        If transTimeTableCM.Count > 0 Then
            Me.TransTimeTable_ModifyBTN.Enabled = True
            Me.TransTimeTable_DeleteBTN.Enabled = True
        Else
            Me.TransTimeTable_ModifyBTN.Enabled = False
            Me.TransTimeTable_DeleteBTN.Enabled = False
        End If
        Me.TransTimeTable_AddNewBTN.Visible = True
        Me.TransTimeTable_ModifyBTN.Visible = True
        Me.TransTimeTable_DeleteBTN.Visible = True
        Me.TransTimeTable_SaveBTN.Visible = False
        Me.TransTimeTable_CancelBTN.Visible = False
        Me.MdiParent.NavigatorState = Me.FormState

        Me.TransCont_AddNewBTN.Enabled = True
        ' Csak akkor kapcsolja vissza, ha van kontingens
        If TransContCM.Count > 0 Then
            Me.TransCont_ModifyBTN.Enabled = True
            Me.TransCont_MultipleBTN.Enabled = True
            Me.TransCont_DeleteBTN.Enabled = True
        End If
        ' Refreshed before the inputs close so the bound list shows the committed values.
        transTimeTableCM.Refresh()
        CaltaVik.Globals.OpenCloseInput(Me.TransTimeTable_TabPage, False, "INPUT", "CONTROL")
    End Sub
    ''' <summary>
    ''' Gives the new timetable one detail row for each station in TransStationView. For example,
    ''' three stations produce three detail rows that carry the new row's ttt_UniId. Station and
    ''' city names are copied in so the grid can show them without a join.
    ''' </summary>
    Private Sub AddNewTransTimeTable()
        transTimeTableCM.AddNew()
        transTimeTableCM.Current("ttt_transline_UniId") = ParentTableCM.Current("transline_UniId")
        ' The detail rows' view takes new rows only here and for a new station's rows (its read-only grid, empty, fails on a click).
        TransTimeTableDetailView.AllowNew = True
        For Each dvrTemp As DataRowView In TransStationView
            transTimeTableDetailCM.AddNew()
            ' This is the key the row holds before saving. SaveTransTimeTable(e) later moves it to
            ' the stored key through Original_ttt_UniId.
            transTimeTableDetailCM.Current("tttdet_ttt_UniId") = transTimeTableCM.Current("ttt_UniId")
            transTimeTableDetailCM.Current("tttdet_transstation_UniId") = dvrTemp("transstation_UniId")
            transTimeTableDetailCM.Current("transstation_Name") = dvrTemp("transstation_Name")
            transTimeTableDetailCM.Current("city_Name") = dvrTemp("city_name")
            transTimeTableDetailCM.EndCurrentEdit()
        Next
        TransTimeTableDetailView.AllowNew = False
        ' The inputs open only after the detail rows exist, so the refresh can filter the grid to
        ' the new timetable's rows.
        OpenInputTransTimeTable()
        RefreshDgTimeTableDetail()
        tbTransstation_Name.Focus()
    End Sub
    Private Sub ModifyTransTimeTable()
        OpenInputTransTimeTable()
    End Sub
    Private Sub DeleteTransTimeTable()

        ' Only rows in the dataset are checked, so a contingent row that has been deleted locally
        ' no longer blocks removal.
        If Not IsTransTimeTableOnTransCont() Then
            transTimeTableCM.RemoveAt(transTimeTableCM.Position)
        Else
            MsgBox(MSG_TRANSTIMETABLE_ON_TRANSCONT, MsgBoxStyle.Information, Me.Text)
        End If
    End Sub
    ''' <summary>
    ''' Nothing is committed while the name is empty, and the error stays shown. On success, each
    ''' timetable in view records its current key as its Original key, which the database save uses
    ''' to find its detail and contingent rows.
    ''' </summary>
    Private Sub SaveTransTimeTable()

        ClearErrors()
        If CheckErrors() = False Then
            Me.transTimeTableCM.EndCurrentEdit()
            For Each dvrTransTimeTableDetailView As DataRowView In TransTimeTableDetailView
                dvrTransTimeTableDetailView.EndEdit()
            Next
            Me.transTimeTableDetailCM.EndCurrentEdit()
            CloseInputTransTimeTable()
            For Each dvrCurrent As DataRowView In TransTimeTableView
                dvrCurrent("Original_ttt_UniId") = dvrCurrent("ttt_UniId")
            Next
        End If

    End Sub
    Private Sub CancelTransTimeTable()
        Dim sRowFilter As String = TransTimeTableDetailView.RowFilter
        ' Captured before cancelling, because cancelling a new row removes it and moves Current.
        Dim bNew As Boolean = transTimeTableCM.Count > 0 AndAlso CType(transTimeTableCM.Current, DataRowView).IsNew
        Me.transTimeTableCM.CancelCurrentEdit()
        Me.transTimeTableDetailCM.CancelCurrentEdit()
        ' Only the edited timetable's detail rows are put back. A new timetable's rows go with it; an existing one
        ' keeps the rows added for a new station.
        For Each drCurrent As DataRow In TransTimeTableDetailView.Table.Select(sRowFilter)
            ' For an existing timetable, only Modified rows are rejected. Added rows, such as
            ' those created for a new station, stay.
            If bNew OrElse drCurrent.RowState = DataRowState.Modified Then drCurrent.RejectChanges()
        Next
        CloseInputTransTimeTable()
        Me.ClearErrors()
    End Sub
    Private Sub RefreshDgTimeTableDetail()
        ' Mono: the read-only grid, moved to row 1 as the filter brings rows to its empty list, fails before it has
        ' the row and keeps to row 1 (a click on row 2 stayed there); it is unbound while the filter changes.
        Dim Empty As Boolean = (TransTimeTableDetailView.Count = 0)
        If Empty Then dgTimeTableDetail.DataSource = Nothing
        If transTimeTableCM IsNot Nothing AndAlso transTimeTableCM.Count > 0 AndAlso transTimeTableCM.Current IsNot Nothing Then
            ' The filter text embeds the key, for example "tttdet_ttt_UniId=5".
            TransTimeTableDetailView.RowFilter = "tttdet_ttt_UniId=" & transTimeTableCM.Current("ttt_UniId")
        Else
            ' Falls back to key 0, which is the key AddDefaultTransTimeTableRow gives its
            ' placeholder timetable.
            TransTimeTableDetailView.RowFilter = "tttdet_ttt_UniId=0"
        End If
        If Empty Then dgTimeTableDetail.DataSource = TransTimeTableDetailView
    End Sub
    ''' <summary>
    ''' For example, a timetable recorded as 7 and stored as 42 passes 42 to its added detail rows
    ''' and to every contingent row that still holds 7.
    ''' </summary>
    Private Sub SaveTransTimeTable(ByVal e As CaltaVik.EventArgs.SaveEventArg)

        ' TranktionssCianszony beállítása
        Me.TransTimeTableDA.InsertCommand.Transaction = e.Transaction
        Me.TransTimeTableDA.UpdateCommand.Transaction = e.Transaction
        Me.TransTimeTableDA.DeleteCommand.Transaction = e.Transaction
        ' Mentés
        Me.TransTimeTableDA.Update(Me.TransportLineDS.istTransportTimeTable)

        Dim sRowFilter As String = Me.TransTimeTableDetailView.RowFilter
        For Each dvrTransTimeTableView As DataRowView In Me.TransTimeTableView
            If Not IsDBNull(dvrTransTimeTableView("Original_ttt_UniId")) Then
                ' Only Added detail rows are moved, because existing detail rows already hold
                ' stored keys. Contingent rows below are moved whatever their state.
                Dim aTimeTableDetail() As DataRow = Me.TransTimeTableDetailView.Table.Select("tttdet_ttt_UniId=" & dvrTransTimeTableView("Original_ttt_UniId"), "", DataViewRowState.Added)
                For Each drTimeTableDetail As DataRow In aTimeTableDetail
                    drTimeTableDetail.BeginEdit()
                    drTimeTableDetail("tttdet_ttt_UniId") = dvrTransTimeTableView("ttt_UniId")
                    drTimeTableDetail.EndEdit()
                Next

                Dim aTransCont() As DataRow = TransContView.Table.Select("transcont_ttt_UniId=" & dvrTransTimeTableView("Original_ttt_UniId"))
                For Each drTransCont As DataRow In aTransCont
                    drTransCont.BeginEdit()
                    drTransCont("transcont_ttt_UniId") = dvrTransTimeTableView("ttt_UniId")
                    drTransCont.EndEdit()
                Next
            End If
            ' Originál oszlop manipulálása
            dvrTransTimeTableView("Original_ttt_UniId") = dvrTransTimeTableView("ttt_UniId")
            dvrTransTimeTableView.EndEdit()
        Next

        ' Detail rows refer to stations by the key recorded before saving. The detail rows of every
        ' timetable are remapped (the filter is lifted), and the stations' recorded keys follow
        ' their stored keys only after all of them.
        Me.TransTimeTableDetailView.RowFilter = ""
        For Each dvrTransTimeTableDetailView As DataRowView In Me.TransTimeTableDetailView
            ' For example, a detail row holding station key 3 takes key 15 from the station whose
            ' Original_transstation_UniId is 3 and whose transstation_UniId is 15.
            Dim aTransStation() As DataRow = Me.TransportLineDS.istTransportStation.Select("Original_transstation_UniId=" & dvrTransTimeTableDetailView("tttdet_transstation_UniId"))
            For Each dtrCurrent As DataRow In aTransStation
                dvrTransTimeTableDetailView("tttdet_transstation_UniId") = dtrCurrent("transstation_UniId")
                dvrTransTimeTableDetailView.EndEdit()
            Next
        Next
        For Each dtrCurrent As DataRow In Me.TransportLineDS.istTransportStation.Select()
            dtrCurrent("Original_transstation_UniId") = dtrCurrent("transstation_UniId")
        Next

        ' Puts back the user's filter, which was lifted for the station remapping.
        Me.TransTimeTableDetailView.RowFilter = sRowFilter
        ' Both tables are marked unchanged, so a later Update on them sends none of these rows.
        Me.TransportLineDS.istTransportTimeTable.AcceptChanges()
        Me.TransportLineDS.istTransportStation.AcceptChanges()

    End Sub
    ''' <summary>
    ''' Must run after SaveTransTimeTable(e) so the detail rows already hold stored timetable and
    ''' station keys. The refresh then filters the grid again to the current timetable.
    ''' </summary>
    Private Sub SaveTransTimeTableDetail(ByVal e As CaltaVik.EventArgs.SaveEventArg)

        ' TranktionssCianszony beállítása
        Me.TransTimeTableDetailDA.InsertCommand.Transaction = e.Transaction
        Me.TransTimeTableDetailDA.UpdateCommand.Transaction = e.Transaction
        Me.TransTimeTableDetailDA.DeleteCommand.Transaction = e.Transaction
        ' Mentés
        Me.TransTimeTableDetailDA.Update(Me.TransportLineDS.istTransportTimeTableDetail)
        Me.RefreshDgTimeTableDetail()

    End Sub
    Private Sub ClearErrors()
        Me.ErrorProvider.SetError(tbTtt_Name, "")
    End Sub
    ''' <summary>
    ''' Returns True when an error was found. The only rule is that the name box is not empty.
    ''' </summary>
    Private Function CheckErrors()

        Dim bHasError As Boolean = False
        If tbTtt_Name.Text = "" Then
            Me.ErrorProvider.SetError(tbTtt_Name, MSG_TIMETABLE_NAME_IS_EMPTY)
            bHasError = True
        End If
        Return bHasError
    End Function
    Private Sub AddDefaultTransTimeTableRow()
        ' Added only once, and AcceptChanges leaves it Unchanged so TransTimeTableDA.Update never
        ' writes it. The "ttt_UniId<>0" filters keep it out of TransTimeTableView.
        If Me.TransportLineDS.istTransportTimeTable.Select("ttt_UniId=0").Length = 0 Then
            Me.TransportLineDS.istTransportTimeTable.Rows.Add(New Object() {0, "--- Üres ---", 0}).AcceptChanges()
        End If
    End Sub
    Private Function IsTransTimeTableOnTransCont() As Boolean
        ' Looks only at contingent rows loaded in the dataset.
        Dim drCurrent() As DataRow = Me.TransportLineDS.istTransportCont.Select("transcont_ttt_UniId=" & transTimeTableCM.Current("ttt_UniId"))
        Return drCurrent.Length > 0
    End Function
    Private Sub RefreshTransTimeTableView()
        If transTimeTableCM IsNot Nothing AndAlso transTimeTableCM.Count > 0 AndAlso transTimeTableCM.Current IsNot Nothing Then
            ' With a current timetable, the view shows the current line's timetables. Otherwise it
            ' shows every line's timetables. The placeholder is hidden in both cases.
            TransTimeTableView.RowFilter = "ttt_UniId<>0 and ttt_transline_UniId=" & ParentTableCM.Current("transline_UniId")
        Else
            TransTimeTableView.RowFilter = "ttt_UniId<>0 and ttt_transline_UniId<>0"
        End If
    End Sub
    ''' <summary>
    ''' Gives the newly added station one detail row in each timetable in view. It also records the
    ''' station's Original key so the save remapping reaches these rows; with no timetables in view,
    ''' neither happens.
    ''' </summary>
    Private Sub AddNewTransTimeTableDetailToTranstation()
        Dim dvrNewTransStation As DataRowView = TransStationCM.Current
        TransTimeTableDetailView.AllowNew = True
        For Each dvrCurrent As DataRowView In TransTimeTableView
            transTimeTableDetailCM.AddNew()
            With CType(transTimeTableDetailCM.Current, dataRowView)
                .Item("tttdet_ttt_UniId") = dvrCurrent("ttt_UniId")
                .Item("tttdet_transstation_UniId") = dvrNewTransStation("transstation_UniId")

                dvrNewTransStation("Original_transstation_UniId") = dvrNewTransStation("transstation_UniId")
                dvrNewTransStation.EndEdit()
                .EndEdit()
            End With
        Next
        TransTimeTableDetailView.AllowNew = False

    End Sub
    Private Sub DeleteTimeTableDetailWithTransStation()
        ' Deletes the current station's detail rows across all timetables in the dataset, not just
        ' the filtered ones. SaveTransTimeTableDetail writes the deletions.
        Dim aTimeTableDetailRows() As DataRow = Me.TransportLineDS.istTransportTimeTableDetail.Select("tttdet_transstation_UniId=" & TransStationCM.Current("transstation_UniId"))
        For Each dtrCurrent As DataRow In aTimeTableDetailRows
            dtrCurrent.Delete()
            dtrCurrent.EndEdit()
        Next
    End Sub
    Private Sub TransTimeTable_AddNewBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransTimeTable_AddNewBTN.Click
        AddNewTransTimeTable()
    End Sub
    Private Sub TransTimeTable_ModifyBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransTimeTable_ModifyBTN.Click
        ModifyTransTimeTable()
    End Sub

    Private Sub TransTimeTable_SaveBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransTimeTable_SaveBTN.Click
        SaveTransTimeTable()
        ' Filters the grid again because the save may have changed the current timetable's rows.
        RefreshDgTimeTableDetail()
        ' Mono: a list box loses its choice when an item joins its list; the departure's timetable is shown again.
        cbTtt_UniId.DataBindings("SelectedValue").ReadValue()
    End Sub
    Private Sub TransTimeTable_CancelBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransTimeTable_CancelBTN.Click
        CancelTransTimeTable()
    End Sub
    Private Sub TransTimeTable_DeleteBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransTimeTable_DeleteBTN.Click
        DeleteTransTimeTable()
    End Sub
    ' Mono workaround: Mono's CurrencyManager reports a position change on every reset of its list,
    ' and the view refreshes below reset it, so a change that comes while one is handled is left.
    Private InTimeTablePositionChanged As Boolean

    Private Sub transTimeTable_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles transTimeTableCM.PositionChanged
        If InTimeTablePositionChanged Then Exit Sub
        InTimeTablePositionChanged = True
        Try
            ' The detail filter follows the new current timetable first. The timetable view filter
            ' and the placeholder row are then applied to the reset list.
            RefreshDgTimeTableDetail()
            RefreshTransTimeTableView()
            AddDefaultTransTimeTableRow()
        Finally
            InTimeTablePositionChanged = False
        End Try
    End Sub
End Class
