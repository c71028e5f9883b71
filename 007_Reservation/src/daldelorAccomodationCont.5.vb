' Edits an accommodation's per-day room contingents, where each row of istAccomodationCont holds
' one date for one room type, with an amount, booked and free counts, and a guarantee date.
' Initialization wires the room type combo and the days' grid, and sets the select parameters from
' the accommodation id and the MDI parent's date filter. Load then picks the starting room type
' and applies the row filter through the combo's change handler. The state and validation handlers
' switch inputs on or off and keep the amount, booked, B2B, B2C and guarantee date values
' consistent, writing derived values straight into the current row.
Imports CaltaVik

Partial Public Class daldelorAccomodationCont
    Inherits CaltaVik.DataForm

#Region " CALSAROEvents "

    Private Sub daldelorAccomodationCont__InitializeDataForm() Handles Me._InitializeDataForm
        ' The same GetAccess(72) result is passed for three of the navigation buttons, so one
        ' access right governs all three.
        SetNaviButtons(True, GetAccess(72, Nothing), GetAccess(72, Nothing), GetAccess(72, Nothing), False, False, True)
        ' The combo lists only this accommodation's active, date-handled room types, shown as
        ' name, beds plus extra beds, then the attribute (for example "Double (2+1) sea view"),
        ' with a leading empty entry whose value is -1.
        AddAssistantView("SELECT accomroomtype_UniId, roomtype_Name + ' (' + CAST(accomroomtype_Bed as nvarchar(15)) + '+' + CAST(accomroomtype_ExtraBed as nvarchar(15))+ ') ' + accomroomtype_Attribute AS roomtype_Name FROM istRoomType, istAccomRoomType WHERE accomroomtype_DateHandler = 1 AND accomroomtype_roomtype_UniId = roomtype_UniId AND accomroomtype_SysActive = 1 AND accomroomtype_accom_UniId = " & AccomodationRow("accom_UniId").ToString, AccomodationContDS.istAccomRoomType, "--- Üres ---", -1)
        ' The days' grid is bound only while days are shown (read, filtered for a room type, saved) and none is being added
        ' (ShowListWhileBrowsing). The last day deleted while current, Mono's grid stays on it, past its rows, and fails on the
        ' next move: it is unbound here, and bound again on the day shown.
        AccomContGrid.DataSource = Nothing
        ' The check runs after the row is gone: with three rows and the current index at 2,
        ' deleting it leaves Count at 2, and 2 >= 2 unbinds the grid; deleting a row above the
        ' current one leaves the index in range and keeps the binding.
        AddHandler ParentView.ListChanged, Sub(s As Object, e As System.ComponentModel.ListChangedEventArgs)
                                               If e.ListChangedType = System.ComponentModel.ListChangedType.ItemDeleted AndAlso AccomContGrid.CurrentRowIndex >= ParentView.Count Then UnbindList(AccomContGrid, n_accomcont_AccomRoomType_UniId)
                                           End Sub
        SetParentDataSource(AccomodationContDA, "accomcont_Date", "")
        ShowListWhileBrowsing(AccomContGrid, n_accomcont_AccomRoomType_UniId)

        ' The adapter loads only the rows of the accommodation whose name and code Load shows.
        AccomodationContDA.SelectCommand.Parameters("@accomroomtype_accom_UniId").Value = AccomodationRow("accom_UniId")

        ' The parent's reservation year type picks the date filter: 2 turns it off, 1 starts
        ' today, 4 starts at ReservationFrom, 3 spans ReservationFrom to ReservationTo, and 5
        ' spans the chosen year; any other value leaves the parameters as they were.
        Select Case CObj(MdiParent).ReservationYearType
            Case 2  ' Nincs
                AccomodationContDA.SelectCommand.Parameters("@DateFilterType").Value = 0
                AccomodationContDA.SelectCommand.Parameters("@DateFrom").Value = "01/01/1900"
                AccomodationContDA.SelectCommand.Parameters("@DateTo").Value = "01/01/1900"
            Case 1  ' Mai nap
                AccomodationContDA.SelectCommand.Parameters("@DateFilterType").Value = 1
                AccomodationContDA.SelectCommand.Parameters("@DateFrom").Value = DateAndTime.Now.Date
                AccomodationContDA.SelectCommand.Parameters("@DateTo").Value = "01/01/1900"
            Case 4  ' Valahonnan
                AccomodationContDA.SelectCommand.Parameters("@DateFilterType").Value = 1
                AccomodationContDA.SelectCommand.Parameters("@DateFrom").Value = CDate(CObj(MdiParent).ReservationFrom)
                AccomodationContDA.SelectCommand.Parameters("@DateTo").Value = "01/01/1900"
            Case 3  ' Valahonnan - Valahovà
                AccomodationContDA.SelectCommand.Parameters("@DateFilterType").Value = 2
                AccomodationContDA.SelectCommand.Parameters("@DateFrom").Value = CDate(CObj(MdiParent).ReservationFrom)
                AccomodationContDA.SelectCommand.Parameters("@DateTo").Value = CDate(CObj(MdiParent).ReservationTo)
            Case 5  ' Aktuális év
                AccomodationContDA.SelectCommand.Parameters("@DateFilterType").Value = 2
                ' The year bounds are built as month/day/year text, so a year of 2030 gives
                ' "01/01/2030" to "12/31/2030" and relies on that text being parsed month-first.
                AccomodationContDA.SelectCommand.Parameters("@DateFrom").Value = "01/01/" & CObj(MdiParent).ReservationYear
                AccomodationContDA.SelectCommand.Parameters("@DateTo").Value = "12/31/" & CObj(MdiParent).ReservationYear
        End Select

    End Sub

    Private Sub daldelorAccomodationCont_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        c_accom_Name.Text = AccomodationRow("accom_Name")
        c_accom_Code.Text = AccomodationRow("accom_Code")
        ' Calling the handler directly applies the filter even when this assignment raises no
        ' change event, for example when the combo already holds this value.
        n_accomcont_AccomRoomType_UniId.SelectedValue = AccomRoomTypeID
        n_accroomtype_roomtype_UniId_SelectedValueChanged(Me, Nothing)
    End Sub

    Private Sub daldelorAccomodationCont__FormStateChanged(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        Select Case FormState
            Case CaltaVik.Enums.FormStates.NewRecord
                accomcont_Date.Focus()
                AccomContGrid.Enabled = False
                OpenCloseInput(ContGB, True, "INPUT", "CONTROL")

            Case CaltaVik.Enums.FormStates.ModifyRecord
                ' When modifying, the guarantee date opens only for rows that already have a
                ' guarantee, and the contingent inputs open only when the row is a contingent.
                If ParentTableCM.Current("accomcont_Guarantee") Then accomcont_DateGuarantee.Enabled = True
                If accomcont_IsCont.Checked Then
                    OpenCloseInput(ContGB, True, "INPUT", "CONTROL")
                End If

                accomcont_Date.Focus()
                AccomContGrid.Enabled = False

            Case CaltaVik.Enums.FormStates.NormalValue
                ' Returning to browsing closes every input that either edit state may have opened,
                ' so no field stays editable.
                OpenCloseInput(ContGB, False, "INPUT", "CONTROL")
                accomcont_DateGuarantee.Enabled = False
                AccomContGrid.Enabled = True
                n_accomcont_AccomRoomType_UniId.Focus()

        End Select
    End Sub

    Private Sub n_accroomtype_roomtype_UniId_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_accomcont_AccomRoomType_UniId.SelectedValueChanged
        If Not IsNothing(n_accomcont_AccomRoomType_UniId.SelectedValue) Then
            ' The grid shows only the selected room type's rows; the filter text is reread after a
            ' modify/delete dialog.
            ' Mono: the table's hu-HU locale finds no column by another case ("cc"), so names keep the table's own case.
            ParentView.RowFilter = "accomcont_AccomRoomType_UniId = " & n_accomcont_AccomRoomType_UniId.SelectedValue.ToString
            ' The state is set again only while browsing, so a new or modified record is never
            ' pushed out of its edit state by a room type change.
            If FormState = CaltaVik.Enums.FormStates.NormalValue Then
                FormState = CaltaVik.Enums.FormStates.NormalValue
            End If
        End If
    End Sub

    Private Sub daldelorAccomodationCont__AddNew() Handles Me._AddNew
        ' The date of a new day comes from the database server's clock rather than the
        ' workstation's, so every client starts from the same day.
        Now = ExecuteScalar("SELECT GETDATE()", Connection, False)
        accomcont_Date.Value = Now.Date

        ' The new row takes the combo's room type, which keeps it inside the current row filter
        ' and the grid.
        ParentTableCM.Current("accomcont_AccomRoomType_UniId") = n_accomcont_AccomRoomType_UniId.SelectedValue
    End Sub

    Private Sub accomcont_Guarantee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles accomcont_Guarantee.CheckedChanged
        If FormState = CaltaVik.Enums.FormStates.NewRecord Or FormState = CaltaVik.Enums.FormStates.ModifyRecord Then
            If accomcont_Guarantee.Checked Then
                accomcont_DateGuarantee.Enabled = True
                ' The guarantee date falls accom_DayGuarantee days before the day itself: with 3
                ' days and a day on the 10th, it becomes the 7th.
                accomcont_DateGuarantee.Value = DateAdd(DateInterval.Day, AccomodationRow("accom_DayGuarantee") * -1, accomcont_Date.Value)
                ParentTableCM.Current("accomcont_DateGuarantee") = accomcont_DateGuarantee.Value
                accomcont_DateGuarantee.Focus()
            Else
                accomcont_DateGuarantee.Enabled = False
                accomcont_DateGuarantee.Value = Nothing
                ' Unticking clears both the control and the row's column, so no stale guarantee
                ' date is saved.
                ParentTableCM.Current("accomcont_DateGuarantee") = DBNull.Value
                ErrorProvider.SetError(accomcont_DateGuarantee, "")
            End If
        End If

    End Sub

    Private Sub daldelorAccomodationCont__Delete(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        ' A day that already has bookings cannot be deleted; only an unbooked day gets the
        ' confirmation message.
        If ParentTableCM.Current("accomcont_Booked") > 0 Then
            MsgBox(GetMessage(245), MsgBoxStyle.Information, "Szállás kontingens")
            e.Cancel = True
        Else
            e.ConfirmMessage = GetMessage(145)
        End If
    End Sub

    Private Sub daldelorAccomodationCont__Cancel() Handles Me._Cancel
        ErrorProvider.SetError(accomcont_Amount, "")
        ErrorProvider.SetError(accomcont_DateGuarantee, "")
        ErrorProvider.SetError(accomcont_Date, "")
    End Sub

    Private Sub daldelorAccomodationCont__Save(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        'Ugyanaz az időpont ugyanaz a szálláshely nem szerepelhet többször
        If AccomodationContDS.istAccomodationCont.Select("accomcont_UniId <> " & ParentTableCM.Current("accomcont_UniId").ToString & " AND accomcont_AccomRoomType_UniId = " & ParentTableCM.Current("accomcont_AccomRoomType_UniId").ToString & " AND accomcont_Date = " & Date2SqlStr(ParentTableCM.Current("accomcont_Date"))).Length > 0 Then
            ErrorProvider.SetError(accomcont_Date, GetMessage(197))
            e.Cancel = True
        End If

        ' A row must be a contingent, a request or both; this check returns at once, so the amount
        ' and guarantee checks do not run when it fails.
        If Not accomcont_IsCont.Checked And Not accomcont_IsRequest.Checked Then
            MsgBox(GetMessage(508), MsgBoxStyle.Exclamation, "Dátumkezelés")
            e.Cancel = True
            Exit Sub
        End If

        ' A zero amount is accepted for request-only rows and rejected only for contingents.
        If accomcont_Amount.Value = 0 And accomcont_IsCont.Checked Then
            ErrorProvider.SetError(accomcont_Amount, GetMessage(147))
            e.Cancel = True
        End If

        If IsDBNull(accomcont_DateGuarantee.Value) And accomcont_Guarantee.Checked Then
            ErrorProvider.SetError(accomcont_DateGuarantee, GetMessage(193))
            e.Cancel = True
        End If
    End Sub

    Public Sub NumericUpDownTextChange(ByVal Control As System.Windows.Forms.NumericUpDown, ByVal ColumnName As String)
        ' Values are corrected and written only while a record is being added or modified and rows
        ' exist, so browsing never changes the data.
        If ParentView.Count > 0 AndAlso (FormState = CaltaVik.Enums.FormStates.NewRecord Or FormState = CaltaVik.Enums.FormStates.ModifyRecord) Then
            If IsNumeric(Control.Text) Then
                ' Out-of-range text is clamped: with a maximum of 100, typing 250 becomes "100"
                ' and 100 is stored; text that is not a number falls back to the minimum.
                If CDbl(Control.Text) > Control.Maximum Then
                    Control.Text = Control.Maximum.ToString
                End If

                If CDbl(Control.Text) < Control.Minimum Then
                    Control.Text = Control.Minimum.ToString
                End If
                ParentTableCM.Current(ColumnName) = CInt(Control.Text)
            Else
                Control.Text = Control.Minimum.ToString
                ParentTableCM.Current(ColumnName) = Control.Minimum
            End If
        End If
    End Sub

    Private Sub ModDelBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModDelBTN.Click
        ' The dialog opens only when a current day with a date exists.
        If ParentTableCM.Count > 0 And Not IsDBNull(accomcont_Date.Value) Then
            Dim Modify As New daldelorModDel(Me)
            If Modify.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                ' The grid is unbound before the reload, which rebuilds the rows it was bound to.
                AccomContGrid.DataSource = Nothing
                Reload_ParentTable()
                ' This pulls the room type id back out of the filter text built in the
                ' SelectedValueChanged handler, e.g. "accomcont_AccomRoomType_UniId = 5" gives
                ' "5", so both places must keep the same wording.
                n_accomcont_AccomRoomType_UniId.SelectedValue = ParentView.RowFilter.Replace("accomcont_AccomRoomType_UniId = ", "")
            End If
            ' Disposal runs whatever the dialog returned.
            Modify.Dispose()
        End If
    End Sub

    Private Sub accomcont_IsCont_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles accomcont_IsCont.CheckedChanged
        If FormState = CaltaVik.Enums.FormStates.NewRecord Or FormState = CaltaVik.Enums.FormStates.ModifyRecord Then
            If accomcont_IsCont.Checked Then
                ' The contingent inputs follow the tick box only while editing, and unticking also
                ' drops any pending amount error.
                OpenCloseInput(ContGB, True, "INPUT", "CONTROL")
            Else
                OpenCloseInput(ContGB, False, "INPUT", "CONTROL")
                ErrorProvider.SetError(accomcont_Amount, "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exactly one of the two grid table styles is mapped to istAccomodationCont at a time, so the
    ''' grid shows contingent columns when ContBTN is checked and request columns otherwise; the
    ''' bold font marks the button that is active.
    ''' </summary>
    Private Sub ContBTN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ContBTN.Checked Then
            AccomContGrid.TableStyles.Item(1).MappingName = ""
            AccomContGrid.TableStyles.Item(0).MappingName = "istAccomodationCont"
            ContBTN.Font = New System.Drawing.Font(New System.Drawing.Font("Microsoft Sans Serif", 8.25!), FontStyle.Bold)
            RequestBTN.Font = New System.Drawing.Font(New System.Drawing.Font("Arial", 8.25!), FontStyle.Regular)
        Else
            AccomContGrid.TableStyles.Item(0).MappingName = ""
            AccomContGrid.TableStyles.Item(1).MappingName = "istAccomodationCont"
            ContBTN.Font = New System.Drawing.Font(New System.Drawing.Font("Microsoft Sans Serif", 8.25!), FontStyle.Regular)
            RequestBTN.Font = New System.Drawing.Font(New System.Drawing.Font("Arial", 8.25!), FontStyle.Bold)
        End If
    End Sub

    Private Sub accomcont_Amount_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles accomcont_Amount.Validating
        ' Both checks run, so when the amount is under the booked count and under a B2x count, the
        ' second message replaces the first on the same control.
        If accomcont_Amount.Value < accomcont_Booked.Value Then
            ErrorProvider.SetError(accomcont_Amount, "A kontingens nem lehet kevesebb mint foglalt.")
            e.Cancel = True
        End If

        If accomcont_Amount.Value < accomcont_B2B.Value Or accomcont_Amount.Value < accomcont_B2C.Value Then
            ErrorProvider.SetError(accomcont_Amount, "A kontingens nem lehet kevesebb mint a B2x.")
            e.Cancel = True
        End If

    End Sub

    Private Sub accomcont_Amount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles accomcont_Amount.Validated
        ErrorProvider.SetError(accomcont_Amount, "")
        ' Free is derived here as amount minus booked, so an amount of 20 with 7 booked stores 13;
        ' EndCurrentEdit commits the edit so the grid shows the new value.
        ParentTableCM.Current("accomcont_Free") = accomcont_Amount.Value - accomcont_Booked.Value
        ParentTableCM.EndCurrentEdit()
        ParentTableCM.Refresh()
    End Sub

    Private Sub accomcont_Booked_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles accomcont_Booked.Validating
        ErrorProvider.SetError(accomcont_Booked, "")
        ' The error is shown on the booked control, while accomcont_Amount_Validating reports the
        ' same rule on the amount control.
        If accomcont_Amount.Value < accomcont_Booked.Value Then
            ErrorProvider.SetError(accomcont_Booked, "A kontingens nem lehet kevesebb mint foglalt.")
            e.Cancel = True
        End If
    End Sub

    Private Sub accomcont_Booked_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles accomcont_Booked.Validated
        ErrorProvider.SetError(accomcont_Booked, "")
        ' Changing the booked count also recalculates Free, keeping it equal to amount minus
        ' booked whichever of the two fields was edited last.
        ParentTableCM.Current("accomcont_Free") = accomcont_Amount.Value - accomcont_Booked.Value
        ParentTableCM.Refresh()
    End Sub

    Private Sub accomcont_B2B_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The B2B and B2C checks report on the amount control, so their errors are cleared from
        ' that control as well.
        ErrorProvider.SetError(accomcont_Amount, "")
        ParentTableCM.EndCurrentEdit()
        ParentTableCM.Refresh()
    End Sub

    Private Sub accomcont_B2C_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ErrorProvider.SetError(accomcont_Amount, "")
        ParentTableCM.EndCurrentEdit()
        ParentTableCM.Refresh()
    End Sub

    Private Sub accomcont_B2C_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' B2C, like B2B below, may not exceed the day's total contingent amount.
        If accomcont_B2C.Value > accomcont_Amount.Value Then
            ErrorProvider.SetError(accomcont_Amount, "A B2C kontingens nem lehet nagyobb mint szállás kontinigens.")
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub accomcont_B2B_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If accomcont_B2B.Value > accomcont_Amount.Value Then
            ErrorProvider.SetError(accomcont_Amount, "A B2B kontingens nem lehet nagyobb mint szállás kontinigens.")
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub accomcont_Date_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles accomcont_Date.Validating
        'Ugyanaz az időpont ugyanaz a szálláshely nem szerepelhet többször
        If AccomodationContDS.istAccomodationCont.Select("accomcont_UniId <> " & ParentTableCM.Current("accomcont_UniId").ToString & " AND accomcont_AccomRoomType_UniId = " & ParentTableCM.Current("accomcont_AccomRoomType_UniId").ToString & " AND accomcont_Date = " & Date2SqlStr(ParentTableCM.Current("accomcont_Date"))).Length > 0 Then
            ErrorProvider.SetError(accomcont_Date, GetMessage(197))
            e.Cancel = True
        End If
    End Sub

    Private Sub accomcont_Date_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles accomcont_Date.Validated
        ErrorProvider.SetError(accomcont_Date, "")
    End Sub

    Private Sub accomcont_DateGuarantee_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles accomcont_DateGuarantee.Validated
        If Not IsDBNull(accomcont_DateGuarantee.Value) Then
            ' A guarantee date later than the day itself is pulled back to the day, both in the
            ' control and in the row.
            If accomcont_DateGuarantee.Value > accomcont_Date.Value Then
                accomcont_DateGuarantee.Value = accomcont_Date.Value
                ParentTableCM.Current("accomcont_DateGuarantee") = accomcont_Date.Value
            End If
            ErrorProvider.SetError(accomcont_DateGuarantee, "")
        End If
    End Sub

#End Region

End Class
