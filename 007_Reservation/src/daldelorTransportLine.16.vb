' Drives two sections of the transport line form: the station's address combos and the departures
' (contingents) of the current line. While a station is inserted or modified, region and city
' choices narrow the city and airport lists by rewriting DataView row filters; while browsing,
' moving to a station fills country and region back from its city. Departures follow an open,
' edit, save-or-cancel cycle: OpenInputTransCont locks the other buttons and the station section,
' the save handler checks dates and amount before committing through TransContCM, and
' CloseInputCont restores buttons and state. TransCont_State and TransStation_State decide which
' handlers react, and AllowNew/AllowDelete on TransContView are switched on only around the calls
' that need them.
Imports System.ComponentModel
Imports C1.Win.C1Input
Partial Public Class daldelorTransportLine
    Inherits CaltaVik.DataForm

#Region " TRANSPORT STATION  "

    ''' <summary>
    ''' Narrows the city and airport lists to the chosen region; each filter keeps the row with id 0
    ''' so the empty choice stays pickable. Runs only while a station is inserted or modified, so
    ''' browsing saved stations leaves the lists alone.
    ''' </summary>
    Private Sub n_transstation_region_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_transstation_region_UniId.SelectedValueChanged
        If Not IsNothing(n_transstation_region_UniId.SelectedValue) AndAlso (TransStation_State = CaltaVik.Enums.FormStates.Inserting Or TransStation_State = CaltaVik.Enums.FormStates.Modifying) Then
            ' BeginUpdate on all three combos holds back redraws while filters and selections
            ' change, matched by the EndUpdate calls below.
            n_transstation_region_UniId.BeginUpdate()
            n_transstation_city_UniId.BeginUpdate()
            n_transstation_airport_UniId.BeginUpdate()
            ' Region 0 means no region picked, so the lists are rebuilt from the country level by
            ' calling the country handler directly with Nothing and EventArgs.Empty.
            If n_transstation_region_UniId.SelectedValue = 0 Then
                n_transstation_country_UniId_SelectedValueChanged(Nothing, EventArgs.Empty)
            Else
                ' Example: region 5 gives "city_UniId = 0 OR region_UniId = 5", leaving only
                ' region 5's cities plus the empty entry.
                TransStation_CityView.RowFilter = "city_UniId = 0 OR region_UniId = " & n_transstation_region_UniId.SelectedValue.ToString
                TransStation_AirportView.RowFilter = "airport_UniId = 0 OR region_UniId = " & n_transstation_region_UniId.SelectedValue.ToString
                ' Resetting city and airport to 0 drops choices that may not belong to the new
                ' region.
                n_transstation_city_UniId.SelectedValue = 0
                n_transstation_airport_UniId.SelectedValue = 0
            End If
            n_transstation_region_UniId.EndUpdate()
            n_transstation_city_UniId.EndUpdate()
            n_transstation_airport_UniId.EndUpdate()
        End If
    End Sub

    ''' <summary>
    ''' Same scheme one level down: a city narrows only the airport list, and city 0 falls back to
    ''' the region handler, which refilters cities and airports by region.
    ''' </summary>
    Private Sub n_transstation_city_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_transstation_city_UniId.SelectedValueChanged
        If Not IsNothing(n_transstation_city_UniId.SelectedValue) AndAlso (TransStation_State = CaltaVik.Enums.FormStates.Inserting Or TransStation_State = CaltaVik.Enums.FormStates.Modifying) Then
            n_transstation_region_UniId.BeginUpdate()
            n_transstation_city_UniId.BeginUpdate()
            n_transstation_airport_UniId.BeginUpdate()
            If n_transstation_city_UniId.SelectedValue = 0 Then
                n_transstation_region_UniId_SelectedValueChanged(Nothing, EventArgs.Empty)
            Else
                TransStation_AirportView.RowFilter = "airport_UniId = 0 OR city_UniId = " & n_transstation_city_UniId.SelectedValue.ToString
                n_transstation_airport_UniId.SelectedValue = 0
            End If
            n_transstation_region_UniId.EndUpdate()
            n_transstation_city_UniId.EndUpdate()
            n_transstation_airport_UniId.EndUpdate()
        End If
    End Sub

    ''' <summary>
    ''' While browsing (Normal state) the station row holds only the city, so country and region are
    ''' filled from that city's row in istCity.
    ''' </summary>
    Private Sub TransStationCM_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransStationCM.PositionChanged
        ' Mono workaround: Mono's CurrencyManager reports the move while the list is being filled,
        ' before the city list shows the station's city.
        If IsNothing(n_transstation_city_UniId.SelectedValue) Then Exit Sub
        If TransStation_State = CaltaVik.Enums.FormStates.Normal And TransStationCM.Count > 0 Then
            ' Select(...)(0) needs the city to exist in istCity; an empty result throws an index
            ' error.
            Dim rowCity As TransportLineDS.istCityRow = CType(Me.TransportLineDS.istCity.Select("city_UniId = " & n_transstation_city_UniId.SelectedValue.ToString)(0), TransportLineDS.istCityRow)
            n_transstation_country_UniId.SelectedValue = rowCity.country_UniId
            n_transstation_region_UniId.SelectedValue = rowCity.region_UniId
        End If
    End Sub

    ''' <summary>
    ''' Clears the city error once a non-zero city is picked; the error itself is set elsewhere.
    ''' </summary>
    Private Sub n_transstation_city_UniId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_transstation_city_UniId.Leave
        If Not n_transstation_city_UniId.SelectedValue = 0 Then
            Me.ErrorProvider.SetError(Me.n_transstation_city_UniId, "")
        End If
    End Sub

    ''' <summary>
    ''' Same for the airport field.
    ''' </summary>
    Private Sub n_transstation_airport_UniId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_transstation_airport_UniId.Leave
        If Not n_transstation_airport_UniId.SelectedValue = 0 Then
            Me.ErrorProvider.SetError(Me.n_transstation_airport_UniId, "")
        End If
    End Sub

#End Region

#Region " TRANSPORT CONTINGENT  "


    'Transport Cont add
    Private Sub AddNewContBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransCont_AddNewBTN.Click
        ' DataView.AddNew refuses to add while AllowNew is False, so it is opened before
        ' TransContCM.AddNew.
        TransContView.AllowNew = True
        ' Reads the database server's current time into Now, so a new departure starts on the
        ' server's date rather than the workstation's; Now.Date keeps only the day.
        Now = CDate(CaltaVik.Globals.ExecuteScalar("SELECT GETDATE()", Me.Connection, False))
        ' Inputs open before AddNew so the new row is edited in unlocked fields.
        OpenInputTransCont()
        TransContCM.AddNew()
        ' Both dates start on the same day, and the save handler rejects From >= To, so at least
        ' one must change before saving.
        transcont_DateTimeFrom.Value = Now.Date
        transcont_DateTimeTo.Value = Now.Date
        ' Mono workaround: a value set in code isn't written back when the field is left, so the new
        ' departure takes the dates as well.
        TransContCM.Current("transcont_DateTimeFrom") = Now.Date
        TransContCM.Current("transcont_DateTimeTo") = Now.Date
        ' It is the line's departure from the start (Multiply's copies take the key from it): a departure added
        ' to a saved line stays in edit, so the key the save hands the new rows would not reach its record.
        TransContCM.Current("transcont_transline_UniId") = ParentTableCM.Current("transline_UniId")
        TransCont_State = CaltaVik.Enums.FormStates.Inserting
        ' Mono workaround: Mono's DataView rebuilds its rows when AllowNew changes and drops the row
        ' being added, so AllowNew closes when the input closes (CloseInputCont).
    End Sub

    'Modify Btn Click
    Private Sub ModifyContBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransCont_ModifyBTN.Click
        ' A departure with passengers seated can't be modified; the handler warns and leaves the
        ' input closed.
        If IsPassengersOnSeatsByTransportCont(CType(CType(TransContCM.Current, DataRowView).Item("transcont_UniId"), Integer)) Then
            MsgBox(MSG_PASSENGERS_ON_SEATS_ON_TRANSPORTCONT, MsgBoxStyle.Exclamation, "Közlekedés")
            Exit Sub
        End If
        OpenInputTransCont()
        TransCont_State = CaltaVik.Enums.FormStates.Modifying
    End Sub

    'Trasncont delete
    Private Sub DeleteContBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransCont_DeleteBTN.Click
        ' DataRowView.Delete throws while AllowDelete is False, so deleting is enabled for this
        ' handler only and closed again at its end.
        TransContView.AllowDelete = True
        ' A separate view over the departure table picks the rows marked deleted=1 within the
        ' current view's filter, e.g. "transcont_transline_UniId = 3" becomes
        ' "transcont_transline_UniId = 3 AND deleted=1".
        Dim deletedrow As New DataView
        deletedrow.Table = Me.TransportLineDS.istTransportCont
        deletedrow.RowFilter = (TransContView.RowFilter & IIf(TransContView.RowFilter = "", "deleted=1", " AND deleted=1"))
        If deletedrow.Count > 0 Then
            If MsgBox(CaltaVik.Globals.GetMessage(154), MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
                Dim i As Integer = 0
                Dim doDelete As Boolean = True
                ' Walks the marked rows; for a row with seated passengers or booked head counts it
                ' asks for confirmation, and the Until test stops the walk right after the first
                ' such row, so doDelete holds that single answer, or True when no such row was
                ' met.
                Do
                    If IsPassengersOnSeatsByTransportCont(CType(deletedrow(i).Item("transcont_UniId"), Integer)) OrElse (Me.TransportLineDS.istTransportHeadCount.Select("transheadcount_Booked > 0 AND transheadcount_transcont_UniId = " & deletedrow(i).Item("transcont_UniId").ToString)).Length > 0 Then
                        doDelete = MsgBox(MSG_NOTDELETABLE_TRANSPORTCONT_CONFIRM, MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes
                    End If
                    i += 1
                Loop Until i >= deletedrow.Count OrElse (IsPassengersOnSeatsByTransportCont(CType(deletedrow(i - 1).Item("transcont_UniId"), Integer)) OrElse (Me.TransportLineDS.istTransportHeadCount.Select("transheadcount_Booked > 0 AND transheadcount_transcont_UniId = " & deletedrow(i - 1).Item("transcont_UniId").ToString)).Length > 0)
                ' Each pass works on row 0 because deleting a row or clearing its deleted flag
                ' drops it from this filtered view; the bound is taken once, so three marked rows
                ' get three passes.
                For i = 0 To deletedrow.Count - 1
                    ' When doDelete is True the row is deleted in either branch; when the user
                    ' answered No, every marked row has its flag cleared and stays.
                    If Not IsPassengersOnSeatsByTransportCont(CType(deletedrow(0).Item("transcont_UniId"), Integer)) AndAlso _
                        (Me.TransportLineDS.istTransportHeadCount.Select("transheadcount_Booked > 0 AND transheadcount_transcont_UniId = " & deletedrow(0).Item("transcont_UniId").ToString)).Length = 0 AndAlso doDelete Then
                        deletedrow(0).Delete()
                    ElseIf doDelete Then
                        deletedrow(0).Delete()
                    ElseIf Not doDelete Then
                        deletedrow(0).Item("deleted") = False
                    End If
                Next
                ' With no departures left, modify, multiply and delete have nothing to act on and
                ' are disabled.
                If TransContCM.Count = 0 Then
                    TransCont_ModifyBTN.Enabled = False
                    TransCont_MultipleBTN.Enabled = False
                    TransCont_DeleteBTN.Enabled = False
                End If


            End If
        ElseIf deletedrow.Count = 0 Then
            MsgBox(MSG_NO_DELETED_TRANSPORTCONT, MsgBoxStyle.Information, "Közlekedés")
        End If
        TransContView.AllowDelete = False
    End Sub

    'Cancel btn
    Private Sub CancelContBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransCont_CancelBTN.Click
        ' Clears both errors the save may have set, then CancelCurrentEdit drops the pending new
        ' row or the unsaved edits.
        Me.ErrorProvider.SetError(Me.transcont_DateTimeFrom, "")
        Me.ErrorProvider.SetError(Me.transcont_Amount, "")
        TransContCM.CancelCurrentEdit()
        CloseInputCont()
    End Sub

    ''' <summary>
    ''' Checks a departure before commit: no overlap with another departure in the table, From
    ''' before To, and a non-zero amount. All failures are shown together and the input stays open
    ''' until every check passes.
    ''' </summary>
    Private Sub SaveContBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransCont_SaveBTN.Click
        Dim goodDate, passDate, filter As String
        Dim checkDateOK As Boolean = True
        'DÁTUM ELLENŐRZÉS
        goodDate = "'" & CaltaVik.Globals.DateTime2SQL(CDate(TransContCM.Current.Item("transcont_DateTimeFrom"))) & "'"
        passDate = "'" & CaltaVik.Globals.DateTime2SQL(CDate(TransContCM.Current.Item("transcont_DateTimeTo"))) & "'"
        ' The three clauses catch the new start inside an existing span, an existing span inside
        ' the new one, and the new end inside an existing span. Example: existing 10th–12th
        ' against new 11th–15th matches the first clause; new 8th–9th matches none.
        filter = "((transcont_DateTimeFrom <= " & goodDate & " AND " & goodDate & " <= transcont_DateTimeTo) OR (" & goodDate & " <= transcont_DateTimeFrom AND transcont_DateTimeTo <= " & passDate & ") OR (transcont_DateTimeFrom <= " & passDate & " AND " & passDate & " <= transcont_DateTimeTo))"
        Dim DateError As String = ""
        ' The current row's own id is excluded so a modified departure doesn't clash with its
        ' stored dates.
        If Me.TransportLineDS.istTransportCont.Select("transcont_UniId <> " & TransContCM.Current.Item("transcont_UniId").ToString & " AND " & filter).Length > 0 Then
            DateError = CaltaVik.Globals.GetMessage(191)
            checkDateOK = False
        End If

        ' Equal dates count as an error too, so a departure must end after it starts.
        If transcont_DateTimeFrom.Value >= transcont_DateTimeTo.Value Then
            If DateError.Length = 0 Then
                DateError = CaltaVik.Globals.GetMessage(216)
                checkDateOK = False
            Else
                ' When the overlap check also failed, both messages stay on the From field, one
                ' per line.
                DateError &= Environment.NewLine & CaltaVik.Globals.GetMessage(216)
                checkDateOK = False
            End If
        End If
        Me.ErrorProvider.SetError(Me.transcont_DateTimeFrom, DateError)

        ' A zero amount is refused; the Validated handler below clears this error once the value
        ' is non-zero.
        If transcont_Amount.Value = 0 Then
            Me.ErrorProvider.SetError(Me.transcont_Amount, CaltaVik.Globals.GetMessage(146))
            checkDateOK = False
        End If

        If checkDateOK = True Then
            ' EndCurrentEdit writes the row into the table only here; CloseInputCont then returns
            ' the section to Normal.
            TransContCM.EndCurrentEdit()
            CloseInputCont()
        End If
    End Sub


    Private Sub c_transcont_Amount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles transcont_Amount.Validated
        If transcont_Amount.Value <> 0 Then
            Me.ErrorProvider.SetError(Me.transcont_Amount, "")
        End If
    End Sub

    ''' <summary>
    ''' trasnsport cont input open
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OpenInputTransCont()
        'Buttons Control
        Me.TransCont_AddNewBTN.Visible = False
        ' Multiply is disabled rather than hidden, so it can't copy a row while one is being
        ' edited.
        Me.TransCont_ModifyBTN.Visible = False
        Me.TransCont_MultipleBTN.Enabled = False
        Me.TransCont_DeleteBTN.Visible = False

        Me.TransCont_SaveBTN.Visible = True
        Me.TransCont_CancelBTN.Visible = True
        ' MdiParent must be a CaltaVik.MainForm or this cast throws. Station buttons are locked so
        ' only one section is edited at a time.
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = CaltaVik.Enums.FormStates.Editing
        Me.TransStation_AddNewBTN.Enabled = False
        Me.TransStation_ModifyBTN.Enabled = False
        Me.TransStation_DeleteBTN.Enabled = False
        ' Unlocks the departure tab's input controls; CloseInputCont makes the same call with
        ' False.
        CaltaVik.Globals.OpenCloseInput(Me.TransCont_TabPage, True, "INPUT", "CONTROL")
    End Sub


    Private Sub CloseInputCont()
        'Buttons Control
        Me.TransCont_AddNewBTN.Enabled = True
        ' Modify, multiply and delete become usable only when rows remain, matching the check in
        ' the delete handler.
        If TransContCM.Count > 0 Then
            Me.TransCont_ModifyBTN.Enabled = True
            Me.TransCont_MultipleBTN.Enabled = True
            Me.TransCont_DeleteBTN.Enabled = True
        Else
            Me.TransCont_ModifyBTN.Enabled = False
            Me.TransCont_MultipleBTN.Enabled = False
            Me.TransCont_DeleteBTN.Enabled = False
        End If
        Me.TransCont_AddNewBTN.Visible = True
        Me.TransCont_ModifyBTN.Visible = True
        Me.TransCont_DeleteBTN.Visible = True

        Me.TransCont_SaveBTN.Visible = False
        Me.TransCont_CancelBTN.Visible = False
        ' The navigator returns to the form's own state rather than a fixed value.
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = Me.FormState
        Me.TransCont_State = CaltaVik.Enums.FormStates.Normal
        Me.TransStation_AddNewBTN.Enabled = True
        ' Station modify and delete are re-enabled only if stations exist; with none they stay
        ' disabled from OpenInputTransCont.
        If Me.TransStationCM.Count > 0 Then
            Me.TransStation_ModifyBTN.Enabled = True
            Me.TransStation_DeleteBTN.Enabled = True
        End If
        CaltaVik.Globals.OpenCloseInput(Me.TransCont_TabPage, False, "INPUT", "CONTROL")
        TransContView.AllowNew = False
    End Sub


    ' Mono workaround: Mono validates every field when the window closes, and these fields expect a
    ' departure being edited; closing leaves them as they are.
    Public Overrides Function ValidateChildren() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Pushes the end date up to the start date when the start moves past it, but only during an
    ''' edit. It never sets an error; it only clears the one the save left, once the dates pass both
    ''' save checks.
    ''' </summary>
    Private Sub transcont_DateTimeFrom_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles transcont_DateTimeFrom.Validated
        If (TransCont_State = CaltaVik.Enums.FormStates.Inserting Or TransCont_State = CaltaVik.Enums.FormStates.Modifying) AndAlso transcont_DateTimeFrom.Value > transcont_DateTimeTo.Value Then
            transcont_DateTimeTo.Value = transcont_DateTimeFrom.Value
        End If
        'DÁTUM ELLENŐRZÉS
        Dim goodDate, passDate, filter As String
        goodDate = "'" & CaltaVik.Globals.DateTime2SQL(CDate(TransContCM.Current.Item("transcont_DateTimeFrom"))) & "'"
        passDate = "'" & CaltaVik.Globals.DateTime2SQL(CDate(TransContCM.Current.Item("transcont_DateTimeTo"))) & "'"
        filter = "((transcont_DateTimeFrom <= " & goodDate & " AND " & goodDate & " <= transcont_DateTimeTo) OR (" & goodDate & " <= transcont_DateTimeFrom AND transcont_DateTimeTo <= " & passDate & ") OR (transcont_DateTimeFrom <= " & passDate & " AND " & passDate & " <= transcont_DateTimeTo))"
        ' Equal dates after the push still fail From < To, so an error set by the save stays until
        ' the end date is moved later.
        If (Me.TransportLineDS.istTransportCont.Select("transcont_UniId <> " & TransContCM.Current.Item("transcont_UniId").ToString & " AND " & filter).Length = 0 And transcont_DateTimeFrom.Value < transcont_DateTimeTo.Value) Then
            Me.ErrorProvider.SetError(Me.transcont_DateTimeFrom, "")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the start-date handler, run when the end date finishes validation.
    ''' </summary>
    Private Sub transcont_ArriveDate_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles transcont_DateTimeTo.Validated
        If (TransCont_State = CaltaVik.Enums.FormStates.Inserting Or TransCont_State = CaltaVik.Enums.FormStates.Modifying) AndAlso transcont_DateTimeFrom.Value > transcont_DateTimeTo.Value Then
            transcont_DateTimeTo.Value = transcont_DateTimeFrom.Value
        End If
        'DÁTUM ELLENŐRZÉS
        Dim goodDate, passDate, filter As String
        goodDate = "'" & CaltaVik.Globals.DateTime2SQL(CDate(TransContCM.Current.Item("transcont_DateTimeFrom"))) & "'"
        passDate = "'" & CaltaVik.Globals.DateTime2SQL(CDate(TransContCM.Current.Item("transcont_DateTimeTo"))) & "'"
        filter = "((transcont_DateTimeFrom <= " & goodDate & " AND " & goodDate & " <= transcont_DateTimeTo) OR (" & goodDate & " <= transcont_DateTimeFrom AND transcont_DateTimeTo <= " & passDate & ") OR (transcont_DateTimeFrom <= " & passDate & " AND " & passDate & " <= transcont_DateTimeTo))"
        If (Me.TransportLineDS.istTransportCont.Select("transcont_UniId <> " & TransContCM.Current.Item("transcont_UniId").ToString & " AND " & filter).Length = 0 And transcont_DateTimeFrom.Value < transcont_DateTimeTo.Value) Then
            Me.ErrorProvider.SetError(Me.transcont_DateTimeFrom, "")
        End If
    End Sub

    'MULTIPLE
    Private Sub MultipleBTN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TransCont_MultipleBTN.Click
        ' Opens the multiply dialog modally, passing this form to it.
        Dim f As New istMultiply(Me)
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Adds NumberOfTurn copies of the current departure, each shifted by Frequent * i days.
    ''' Example: source 1st–2nd, Frequent 7, NumberOfTurn 3 gives 8th–9th, 15th–16th and 22nd–23rd.
    ''' </summary>
    Public Sub Multiply(ByVal NumberOfTurn As Int16, ByVal Frequent As Int16)
        TransContView.AllowNew = True
        ' The source row is kept in d because each AddNew moves Current to the new row.
        Dim d As DataRowView = CType(TransContCM.Current, DataRowView)
        For i As Int16 = 1 To NumberOfTurn
            TransContCM.AddNew()
            TransContCM.Current.Item("transcont_transline_UniId") = d.Item("transcont_transline_UniId")
            TransContCM.Current.Item("transcont_bustype_UniId") = d.Item("transcont_bustype_UniId")
            TransContCM.Current.Item("transcont_Amount") = d.Item("transcont_Amount")
            TransContCM.Current.Item("transcont_B2B") = d.Item("transcont_B2B")
            TransContCM.Current.Item("transcont_B2C") = d.Item("transcont_B2C")
            TransContCM.Current.Item("transcont_Active") = d.Item("transcont_Active")
            ' Frequent * i is Int16 arithmetic, so a product above 32767 throws an overflow error.
            TransContCM.Current.Item("transcont_DateTimeFrom") = CDate(d.Item("transcont_DateTimeFrom")).AddDays(Frequent * i)
            TransContCM.Current.Item("transcont_DateTimeTo") = CDate(d.Item("transcont_DateTimeTo")).AddDays(Frequent * i)
            TransContCM.Current.Item("transcont_ttt_UniId") = d.Item("transcont_ttt_UniId")
            Dim goodDate, passDate, filter As String
            goodDate = "'" & CaltaVik.Globals.DateTime2SQL(CDate(TransContCM.Current.Item("transcont_DateTimeFrom"))) & "'"
            passDate = "'" & CaltaVik.Globals.DateTime2SQL(CDate(TransContCM.Current.Item("transcont_DateTimeTo"))) & "'"
            filter = "((transcont_DateTimeFrom <= " & goodDate & " AND " & goodDate & " <= transcont_DateTimeTo) OR (" & goodDate & " <= transcont_DateTimeFrom AND transcont_DateTimeTo <= " & passDate & ") OR (transcont_DateTimeFrom <= " & passDate & " AND " & passDate & " <= transcont_DateTimeTo))"
            ' Same overlap test as the save handler; copies already committed in this loop take
            ' part, so a copy landing on an earlier copy is caught as well.
            If Me.TransportLineDS.istTransportCont.Select("transcont_UniId <> " & TransContCM.Current.Item("transcont_UniId").ToString & " AND " & filter).Length > 0 Then
                ' Only the clashing copy is cancelled; copies committed in earlier passes stay in
                ' the table.
                TransContCM.CancelCurrentEdit()
                MsgBox(CaltaVik.Globals.GetMessage(191), MsgBoxStyle.DefaultButton1 + MsgBoxStyle.Exclamation, "Többszörözés")
                TransContView.AllowNew = False
                Exit Sub
            End If
            TransContCM.EndCurrentEdit()
        Next
        TransContView.AllowNew = False
    End Sub

    ''' <summary>
    ''' Clamps a C1NumericEdit to the first interval of its PostValidation, e.g. bounds 0–50 turn 60
    ''' into 50 and -3 into 0; the control needs at least one interval.
    ''' </summary>
    Public Sub NumericUpDownValueCheck(ByVal Control As C1NumericEdit)
        If Control.Value > Control.PostValidation.Intervals(0).MaxValue Then
            Control.Value = Control.PostValidation.Intervals(0).MaxValue
        End If
        If Control.Value < Control.PostValidation.Intervals(0).MinValue Then
            Control.Value = Control.PostValidation.Intervals(0).MinValue
        End If
    End Sub

#End Region

    Private Sub transcont_Amount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles transcont_Amount.Leave
        ' Each count field is clamped when focus leaves it, before its value is used by the save
        ' checks.
        NumericUpDownValueCheck(Me.transcont_Amount)
    End Sub

    Private Sub transcont_B2B_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles transcont_B2B.Leave
        NumericUpDownValueCheck(Me.transcont_B2B)
    End Sub


    Private Sub transcont_B2C_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles transcont_B2C.Leave
        NumericUpDownValueCheck(Me.transcont_B2C)
    End Sub

    Private Sub transcont_B2B_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles transcont_B2B.Validating
        ' Cancelling Validating keeps focus on B2B while it exceeds the amount; the message is
        ' placed on the amount field.
        If Me.transcont_B2B.Value > Me.transcont_Amount.Value Then
            ErrorProvider.SetError(Me.transcont_Amount, "A B2C kontingens nem lehet nagyobb mint szállás kontinigens.")
            e.Cancel = True
        End If
    End Sub

End Class
