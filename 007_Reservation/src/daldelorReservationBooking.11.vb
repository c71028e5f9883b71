' Drives a reservation search form: combo boxes narrow the program list, numeric boxes take stay
' length and passenger counts, and grids assign passengers and birth dates to accommodation room
' types. Filtering runs down a chain of DataViews: the accommodation position filters room types,
' and the room-type position filters birth dates and recomputes the per-room passenger limits.
' ToDay is read from the database in Load and is the base for every date bound and age calculation
' that follows, so Load must run first. Numeric boxes are clamped on Leave because typed text can
' lie outside Minimum and Maximum.
Imports CaltaVik
Imports Base

Partial Public Class daldelorReservationBooking
    Inherits CaltaVik.DataForm

    Private Sub Catalog_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetProgramFilter()
    End Sub

    Private Sub Region_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetProgramFilter()
    End Sub

    Private Sub ProgramType_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetProgramFilter()
    End Sub

    ''' <summary>
    ''' Rebuilds ProgramView.RowFilter from the three selectors, where 0 means no restriction for
    ''' that selector. For example, catalog 3 and region 7 give "prog_catalog_UniId = 3 AND
    ''' prog_reg_UniId = 7 OR prog_UniId = 0". Because AND binds tighter than OR, the row with id 0
    ''' always stays listed. The program selection is then reset to that row.
    ''' </summary>
    Private Sub SetProgramFilter()
        ' Suspends combo redraw while the filter string is rebuilt in several steps, and EndUpdate
        ' below resumes it.
        Program_UniId.BeginUpdate()

        ProgramView.RowFilter = ""
        If Catalog_UniId.SelectedValue <> 0 Then
            ProgramView.RowFilter &= "prog_catalog_UniId = " & Catalog_UniId.SelectedValue.ToString
        End If

        If Region_UniId.SelectedValue <> 0 Then
            ' IIf adds the " AND " joiner only when an earlier condition already wrote text, so
            ' the filter never starts with AND.
            ProgramView.RowFilter &= IIf(ProgramView.RowFilter.Length > 0, " AND prog_reg_UniId = " & Region_UniId.SelectedValue.ToString, "prog_reg_UniId = " & Region_UniId.SelectedValue.ToString)
        End If

        If ProgramType_UniId.SelectedValue <> 0 Then
            ProgramView.RowFilter &= IIf(ProgramView.RowFilter.Length > 0, " AND prog_progtype_UniId = " & ProgramType_UniId.SelectedValue.ToString, "prog_progtype_UniId = " & ProgramType_UniId.SelectedValue.ToString)
        End If

        ' With no selector set, the filter stays empty and every program row is shown, so the OR
        ' clause is needed only when something was filtered.
        If ProgramView.RowFilter.Length > 0 Then
            ProgramView.RowFilter &= " OR prog_UniId = 0"
        End If
        Program_UniId.SelectedValue = 0

        Program_UniId.EndUpdate()
    End Sub

#Region "Searchview"

    ''' <summary>
    ''' Enter handlers select the whole text so a typed value replaces the old one instead of being
    ''' inserted into it.
    ''' </summary>
    Private Sub DiffrenceFrom_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        DiffrenceFrom.Select(0, DiffrenceFrom.Text.Length)
    End Sub

    Private Sub Search_Days_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Search_Days.Enter
        Search_Days.Select(0, Search_Days.Text.Length)
    End Sub

    Private Sub Adults_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Adults.Select(0, Adults.Text.Length)
    End Sub

    Private Sub Children_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Children.Select(0, Children.Text.Length)
    End Sub

    Private Sub Infants_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Infants.Select(0, Infants.Text.Length)
    End Sub

    Private Sub DiffrenceTo_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        DiffrenceTo.Select(0, DiffrenceTo.Text.Length)
    End Sub

    ''' <summary>
    ''' Each offset may be at most half the day count, using integer division: 7 days gives a
    ''' maximum of 3.
    ''' </summary>
    Private Sub Days_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Search_Days.ValueChanged
        DiffrenceFrom.Maximum = CLng(Search_Days.Value) \ 2
        DiffrenceTo.Maximum = CLng(Search_Days.Value) \ 2
    End Sub

    ''' <summary>
    ''' Clamps the typed Text rather than Value, because text entered by hand may not be committed
    ''' to Value yet. Non-numeric text, including empty text, falls back to Minimum. For example,
    ''' with Maximum 10, text "25" becomes "10".
    ''' </summary>
    Public Sub NumericUpDownTextChanged(ByVal Control As NumericUpDown)
        If IsNumeric(Control.Text) Then
            If CDbl(Control.Text) > Control.Maximum Then Control.Text = Control.Maximum.ToString
            If CDbl(Control.Text) < Control.Minimum Then Control.Text = Control.Minimum.ToString
        Else
            Control.Text = Control.Minimum.ToString
        End If
    End Sub

    Private Sub Days_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Search_Days.Leave
        NumericUpDownTextChanged(Search_Days)
    End Sub

    Private Sub DiffrenceFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        NumericUpDownTextChanged(DiffrenceFrom)
        ' Keeps the start date no earlier than ToDay plus the from-offset. With an offset of 2, a
        ' start date of today is moved two days ahead.
        If Search_DateFrom.Value < ToDay.AddDays(DiffrenceFrom.Value) Then Search_DateFrom.Value = ToDay.AddDays(DiffrenceFrom.Value)
    End Sub

    Private Sub DiffrenceTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        NumericUpDownTextChanged(DiffrenceTo)
    End Sub

    Private Sub Adults_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        NumericUpDownTextChanged(Adults)
    End Sub

    Private Sub Children_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        NumericUpDownTextChanged(Children)
    End Sub

    Private Sub Infants_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        NumericUpDownTextChanged(Infants)
    End Sub

    Private Sub Organizer_TechId_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Clears the error mark only once a nonzero choice is made, and leaves an existing mark in
        ' place while the selection is still 0.
        If Organizer_TechId.SelectedValue <> 0 Then
            ErrorProvider.SetError(Organizer_TechId, "")
        End If
    End Sub

    Private Sub Program_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        If Program_UniId.SelectedValue <> 0 Then
            ErrorProvider.SetError(Program_UniId, "")
        End If
    End Sub

    Private Sub TransportDirection_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Direction is tested by its display text, because "--- Üres ---" is the placeholder item
        ' and not a value.
        If TransportDirection_UniId.Text <> "--- Üres ---" Then
            ErrorProvider.SetError(TransportDirection_UniId, "")
        End If
    End Sub

    Private Sub TransportType_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        If TransportType_UniId.SelectedValue <> 0 Then
            ErrorProvider.SetError(TransportType_UniId, "")
        End If
    End Sub

    Private Sub Adults_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The passenger rule covers the group, so any one nonzero count clears the marks on all
        ' three boxes. The Children and Infants handlers below repeat this check.
        If Adults.Value <> 0 Or Children.Value <> 0 Or Infants.Value <> 0 Then
            ErrorProvider.SetError(Adults, "")
            ErrorProvider.SetError(Children, "")
            ErrorProvider.SetError(Infants, "")
        End If
    End Sub

    Private Sub Children_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        If Adults.Value <> 0 Or Children.Value <> 0 Or Infants.Value <> 0 Then
            ErrorProvider.SetError(Adults, "")
            ErrorProvider.SetError(Children, "")
            ErrorProvider.SetError(Infants, "")
        End If
    End Sub

    Private Sub Infants_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        If Adults.Value <> 0 Or Children.Value <> 0 Or Infants.Value <> 0 Then
            ErrorProvider.SetError(Adults, "")
            ErrorProvider.SetError(Children, "")
            ErrorProvider.SetError(Infants, "")
        End If
    End Sub

    Private Sub daldelorReservationBooking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ToDay comes from the database server clock through GETDATE, so date bounds and ages use
        ' server time and not the local machine time.
        ToDay = CDate(ExecuteScalar("SELECT GETDATE()", Nothing, False))
        Search_DateFrom.Value = ToDay.AddDays(DiffrenceFrom.Value)
        ' Picks the client whose trag id matches the active center and takes the first match. At
        ' least one matching istClient row must exist, or indexing (0) fails.
        Organizer_TechId.SelectedValue = ReservationBookingDS.istClient.Select("client_trag_UniId = " & ExecuteScalar("SELECT center_trag_UniId FROM istCenter WHERE center_SysActive = 1", Nothing, False).ToString)(0)("client_TechId") 'Trag_UniId / client_TechId
        Catalog_UniId.SelectedValue = 0
        Region_UniId.SelectedValue = 0
        ProgramType_UniId.SelectedValue = 0
        Program_UniId.SelectedValue = 0
        TransportType_UniId.SelectedValue = 5
        TransportDirection_UniId.SelectedIndex = 3
        Search_DateFrom.Value = ToDay
        ' MdiParent is cast to Object so the late-bound CenterTechID and OfficeTechID_Client
        ' members can be read from the parent form.
        Currency_UniId.SelectedValue = ExecuteScalar("SELECT center_defaultcurrency_UniId FROM istCenter WHERE center_SysActive = 1 AND center_TechId = " & CType(MdiParent, Object).CenterTechID.ToString, Nothing, False)
        ReSeller_TechId.SelectedValue = ExecuteScalar("SELECT client_TechId FROM istClient, istOffice WHERE client_trag_UniId = office_Trag_UniId AND client_SysActive = 1 AND office_SysActive = 1 AND office_TechId = " & CType(MdiParent, Object).OfficeTechID_Client.ToString, Nothing, False)
    End Sub

    ''' <summary>
    ''' Applies the same lower bound as DiffrenceFrom_Leave whenever the date text changes.
    ''' </summary>
    Private Sub DateFrom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Search_DateFrom.Value < ToDay.AddDays(DiffrenceFrom.Value) Then Search_DateFrom.Value = ToDay.AddDays(DiffrenceFrom.Value)
    End Sub

#End Region

#Region "Accomodationview"

    Private Sub AccomodationCM_PositionChanged(ByVal Sender As Object, ByVal e As System.EventArgs) Handles AccomodationCM.PositionChanged
        ' Shows only the room types of the current accommodation. The Count check avoids reading
        ' Current when the view is empty.
        If AccomodationCM.Count > 0 Then AccomContView.RowFilter = "accomroomtype_accom_UniId = " & AccomodationCM.Current.Item("accom_UniId").ToString
    End Sub

    Private Sub AccomodationType_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetAccomodationFilter()
    End Sub

    Private Sub Category_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetAccomodationFilter()
    End Sub

    ''' <summary>
    ''' Works only while the accommodation panel is visible. After the parent filter changes, the
    ''' room-type filter is reapplied, because the current accommodation row may have moved.
    ''' </summary>
    Private Sub SetAccomodationFilter()
        If AccomodationPNL.Visible() Then
            AccomView.RowFilter = ""
            If AccomodationType_UniId.SelectedValue <> 0 Then
                AccomView.RowFilter &= "accom_accomtype_UniId = " & AccomodationType_UniId.SelectedValue.ToString
            End If

            If Category.SelectedValue <> 0 Then
                AccomView.RowFilter &= IIf(AccomView.RowFilter.Length > 0, " AND accom_accomcat_UniId = " & Category.SelectedValue.ToString, "accom_accomcat_UniId = " & Category.SelectedValue.ToString)
            End If
            If Not AccomodationCM Is Nothing AndAlso AccomodationCM.Count > 0 Then
                AccomContView.RowFilter = "accomroomtype_accom_UniId = " & AccomodationCM.Current.Item("accom_UniId").ToString
            End If
        End If
    End Sub

#End Region

#Region "Room Options"

    Private Sub TransportType_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A Nothing value can arrive while binding is still setting up. It is skipped so the
        ' comparison with 5 is never made on Nothing.
        If TransportType_UniId.SelectedValue Is Nothing Then
        ElseIf TransportType_UniId.SelectedValue = 5 Then
            ' Value 5 forces the placeholder direction and locks the combo. Any other type
            ' re-enables it and defaults to "Retur".
            TransportDirection_UniId.SelectedItem = "--- Üres ---"
            TransportDirection_UniId.Enabled = False
        Else
            TransportDirection_UniId.Enabled = True
            TransportDirection_UniId.SelectedItem = "Retur"
        End If
    End Sub

    Private Sub BirthDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Writes the recalculated age into the birth-date row at the current position of the
        ' filtered view, so the edited row stays in step with the date picker.
        BirthDateView(BindingContext.Item(BirthDateView).Position).Item("birthdate_Year") = CalculateAge(ToDay, CDate(BirthDate.Value).Date)
    End Sub

    Private Sub AddBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddBtn.Click
        ' The new row is tied to the current room type, so the birth-date filter set on room-type
        ' change shows it at once. AccomContCM must have a current row.
        Dim Drow As ReservationBookingDS.BirthDateRow = ReservationBookingDS.BirthDate.NewBirthDateRow
        Drow.birthdate_Date = CDate(BirthDate.Value).Date
        Drow.birthdate_Used = False
        Drow.birthdate_Year = CalculateAge(ToDay, CDate(BirthDate.Value).Date)
        Drow.birthdate_accomroomtype_UniId = AccomContCM.Current.Item("accomroomtype_UniId")

        ReservationBookingDS.BirthDate.Rows.Add(Drow)
        ' AcceptChanges leaves the table with no pending row states, so this list is kept in
        ' memory only.
        ReservationBookingDS.BirthDate.AcceptChanges()
    End Sub

    Private Sub DelBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelBtn.Click
        If BirthDateView.Count > 0 Then
            ' The removed row is the one at the filtered BirthDateView binding position, so the
            ' current row in the grid is the one deleted.
            ReservationBookingDS.BirthDate.Rows.Remove(BirthDateView(BindingContext.Item(BirthDateView).Position).Row)
            ReservationBookingDS.BirthDate.AcceptChanges()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Shows birth dates for the current room type only, then recomputes the passenger limits for
    ''' that room type.
    ''' </summary>
    Private Sub AccomContCM_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccomContCM.PositionChanged
        If AccomContCM.Count > 0 Then
            BirthDateView.RowFilter = "birthdate_accomroomtype_UniId = " & AccomContCM.Current.Item("accomroomtype_UniId").ToString
            SetNumericUpdownMaximum()
        End If
    End Sub

    Private Sub daldelorReservationBooking_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub

    Private Sub SelectedRoomGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectedRoomGrid.CurrentCellChanged
        ' While the room-option panel is shown, a cell change highlights the whole row and moves
        ' the current cell back to column 0.
        If SelectedRoomView.Count > 0 And RoomOptionPanel.Visible Then
            SelectedRoomGrid.Select(SelectedRoomGrid.CurrentRowIndex)
            SelectedRoomGrid.CurrentCell = New DataGridCell(SelectedRoomGrid.CurrentRowIndex, 0)
        End If
    End Sub

    Private Sub SetAdults_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetAdults.ValueChanged
        SetNumericUpdownMaximum()
    End Sub

    Private Sub SetChildren_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetChildren.ValueChanged
        SetNumericUpdownMaximum()
    End Sub

    Private Sub SetAdults_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetAdults.Leave
        NumericUpDownTextChange(SetAdults, "Adult")
    End Sub

    Private Sub SetChildren_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetChildren.Leave
        NumericUpDownTextChange(SetChildren, "Child")
    End Sub

    ''' <summary>
    ''' Clamps the same way as NumericUpDownTextChanged, then writes the result into the named
    ''' column of the current room-type row. After that it recomputes both limits, because each
    ''' limit depends on the other column.
    ''' </summary>
    Public Sub NumericUpDownTextChange(ByVal Control As NumericUpDown, ByVal ColumnName As String)
        If IsNumeric(Control.Text) Then
            If CDbl(Control.Text) > Control.Maximum Then Control.Text = Control.Maximum.ToString
            If CDbl(Control.Text) < Control.Minimum Then Control.Text = Control.Minimum.ToString
            AccomContCM.Current.Item(ColumnName) = CInt(Control.Text)
        Else
            Control.Text = Control.Minimum.ToString
            AccomContCM.Current.Item(ColumnName) = Control.Minimum
        End If
        SetNumericUpdownMaximum()
    End Sub

    Private Sub SetNumericUpdownMaximum()
        Dim AccomCont As DataRowView
        Dim Sum As Integer = 0
        For Each AccomCont In AccomContView
            Sum += AccomCont.Item("Adult") + AccomCont.Item("Child")
        Next
        Sum = Math.Abs(Sum - (Adults.Value + Children.Value))
        ' Room capacity is (Bed + ExtraBed) × Amount, less the count already given to the other
        ' passenger kind. For example, Bed 2, ExtraBed 1, Amount 2 and Child 1 give an adult
        ' maximum of 5. With Adult 3, the child maximum is 3. AccomContCM must have a current row.
        SetAdults.Maximum = (AccomContCM.Current.Item("accomroomtype_Bed") + AccomContCM.Current.Item("accomroomtype_ExtraBed")) * AccomContCM.Current.Item("accomcont_Amount") - AccomContCM.Current.Item("Child")
        SetChildren.Maximum = (AccomContCM.Current.Item("accomroomtype_Bed") + AccomContCM.Current.Item("accomroomtype_ExtraBed")) * AccomContCM.Current.Item("accomcont_Amount") - AccomContCM.Current.Item("Adult")
    End Sub

End Class
