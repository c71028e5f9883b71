' Windows Forms passenger data form that edits the current passenger row from ParentTableCM, lists
' that passenger's reservations and maintains a profile sub-list through ProfileCM. In editing
' states the Validated handlers rebuild pass_Name from the prefix, first and last name fields, and
' other handlers clear ErrorProvider marks once a field is filled. While a profile is being added
' or changed, the profile buttons are hidden and the main navigator is disabled until Save or
' Cancel restores them. For printing, reservations are reloaded into PassengerDS.istInfo, and the
' C1 menu commands build a daldelorPrintView that previews, prints or exports the report.
Imports System.Data.SqlClient

Imports CaltaVik
Imports CaltaVik.Avail

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared



Partial Public Class daldelorPassenger
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Refills istInfo with the current passenger's reservations and does nothing when the parent
    ''' binding has no rows. Clearing first keeps an earlier passenger's bookings from mixing in.
    ''' The join keeps only rows whose reservation and link both have SysActive = 1, so deactivated
    ''' bookings are left out.
    ''' </summary>
    Private Sub LoadReservationsBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadReservationsBTN.Click
        If ParentTableCM.Count > 0 Then
            Me.PassengerDS.istInfo.Rows.Clear()
            Dim SQLSTR As String = _
                 "SELECT res_UniId, res_Number, res_BookingDate, res_Price, " & _
                 "curr_Name, prog_Name, respass_pass_TechId FROM istReservation, " & _
                 "istReservationPassenger, istCurrency, istProgram WHERE " & _
                 "res_TechId = respass_res_TechId AND res_curr_UniId = curr_UniId AND " & _
                 "res_program_UniId = prog_UniId AND res_SysActive = 1 AND respass_SysActive = 1 " & _
                 "AND respass_pass_TechId = " & ParentTableCM.Current("pass_TechId").ToString
            ' The rows returned by the query go into PassengerDS.istInfo, which is the table the
            ' Reservations grid and the report read.
            Globals.ExecuteReader(SQLSTR, Nothing, Me.PassengerDS.istInfo, False, Nothing, -1)
        End If
    End Sub

    ''' <summary>
    ''' The booking is taken from the binding's current view row, so it follows the grid's sort order.
    ''' </summary>
    Private Sub Reservations_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reservations.DoubleClick

        ' Reading Current from an empty binding list raises an exception, so a double-click on an
        ' empty grid does nothing. OpenReservationFromPassenger is called late-bound through CObj,
        ' so it is resolved on the MDI parent at run time.
        If Me.PassengerDS.istInfo.Rows.Count > 0 Then
            CObj(Me.MdiParent).OpenReservationFromPassenger(Me, CType(Me.BindingContext(Me.PassengerDS.istInfo).Current, DataRowView)("res_UniId"))
        End If

    End Sub

    ''' <summary>
    ''' After each cell change the whole current row is highlighted and the current cell moves back
    ''' to column 0, whatever cell was clicked.
    ''' </summary>
    Private Sub Reservations_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reservations.CurrentCellChanged
        ' VERY IMPORTANT DO NOT REMOVE 
        If Me.PassengerDS.istInfo.Rows.Count > 0 Then
            Reservations.Select(Reservations.CurrentRowIndex)
            Reservations.CurrentCell = New DataGridCell(Reservations.CurrentRowIndex, 0)
        End If

    End Sub

    ''' <summary>
    ''' The name is rebuilt only in Insert, Update or NavigatorOnNew state, so moving through
    ''' records never writes pass_Name. The error on n_pass_Mister_UniId is cleared only once both
    ''' first and last names are present.
    ''' </summary>
    Private Sub c_pass_FirstName_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_pass_FirstName.Validated
        If MyBase.FormState = Enums.FormStates.Insert Or _
            MyBase.FormState = Enums.FormStates.Update Or _
             MyBase.FormState = Enums.FormStates.NavigatorOnNew Then
            Me.CreatePassengerName()
        End If

        If c_pass_FirstName.Text <> "" And c_pass_LastName.Text <> "" Then
            MyBase.ErrorProvider.SetError(Me.n_pass_Mister_UniId, "")
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the first-name handler, so leaving either name field keeps pass_Name current.
    ''' </summary>
    Private Sub c_pass_LastName_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_pass_LastName.Validated
        If MyBase.FormState = Enums.FormStates.Insert Or _
          MyBase.FormState = Enums.FormStates.Update Or _
           MyBase.FormState = Enums.FormStates.NavigatorOnNew Then

            CreatePassengerName()
        End If

        If c_pass_FirstName.Text <> "" And c_pass_LastName.Text <> "" Then
            MyBase.ErrorProvider.SetError(Me.n_pass_Mister_UniId, "")
        End If
    End Sub


    ''' <summary>
    ''' A prefix change also rebuilds the name, but no error mark is cleared here.
    ''' </summary>
    Private Sub n_pass_Prefix_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_pass_Prefix_UniId.Validated
        If MyBase.FormState = Enums.FormStates.Insert Or _
                 MyBase.FormState = Enums.FormStates.Update Or _
                 MyBase.FormState = Enums.FormStates.NavigatorOnNew Then
            CreatePassengerName()
        End If
    End Sub

    ''' <summary>
    ''' The sex error is cleared only when an item is selected and its value is not 3, so value 3
    ''' stays marked.
    ''' </summary>
    Private Sub i_pass_Sex_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles i_pass_Sex.Validated
        If (Me.i_pass_Sex.SelectedValue <> 3 And Not Me.i_pass_Sex.SelectedIndex = -1) Then
            MyBase.ErrorProvider.SetError(Me.i_pass_Sex, "")

        End If
    End Sub

    ''' <summary>
    ''' Clears the mark once any text is entered; setting the error is left to other code.
    ''' </summary>
    Private Sub c_pass_MotherName_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_pass_MotherName.Validated
        If c_pass_MotherName.Text <> "" Then
            ErrorProvider.SetError(Me.c_pass_MotherName, "")
        End If
    End Sub

    Private Sub c_pass_CertNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_pass_CertNumber.Validated
        If c_pass_CertNumber.Text <> "" Then
            ErrorProvider.SetError(Me.c_pass_CertNumber, "")
        End If
    End Sub


    ''' <summary>
    ''' Leaving the expiry date clears the error, which sits on the fill-out date control, only when
    ''' both dates have text.
    ''' </summary>
    Private Sub pass_CertExpDate_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles pass_CertExpDate.Validated
        If pass_CertFillOutDate.Text <> "" And pass_CertExpDate.Text <> "" Then
            Me.ErrorProvider.SetError(pass_CertFillOutDate, "")
        End If
    End Sub


    ''' <summary>
    ''' Leaving the fill-out date clears the same error when either date has text, a looser rule
    ''' than the expiry handler's.
    ''' </summary>
    Private Sub pass_CertFillOutDate_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles pass_CertFillOutDate.Validated
        If pass_CertFillOutDate.Text <> "" Or pass_CertExpDate.Text <> "" Then
            Me.ErrorProvider.SetError(pass_CertFillOutDate, "")
        End If
    End Sub

    ''' <summary>
    ''' Both no selection and value 0 count as unset, so the media error stays in either case.
    ''' </summary>
    Private Sub n_pass_Media_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_pass_Media.Validated
        If Me.n_pass_Media.SelectedValue <> 0 And Not Me.n_pass_Media.SelectedIndex = -1 Then
            Me.ErrorProvider.SetError(Me.n_pass_Media, "")
        End If
    End Sub

    ''' <summary>
    ''' The grid error is cleared only when all ten lookups, four addresses, four phones and two
    ''' internet entries, return something.
    ''' </summary>
    Private Sub PassengerAvailGrid_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles PassengerAvailGrid.Validated
        If Not IsNothing(PassengerAvailGrid.GetAddress(AddressType.ContAddress)) And _
            Not IsNothing(PassengerAvailGrid.GetAddress(AddressType.WorkAddress)) And _
             Not IsNothing(PassengerAvailGrid.GetAddress(AddressType.HomeAddress)) And _
              Not IsNothing(PassengerAvailGrid.GetAddress(AddressType.MailAddress)) And _
               Not IsNothing(PassengerAvailGrid.GetPhone(PhoneType.Fixed)) And _
                  Not IsNothing(PassengerAvailGrid.GetPhone(PhoneType.Mobile)) And _
                    Not IsNothing(PassengerAvailGrid.GetPhone(PhoneType.Business)) And _
                      Not IsNothing(PassengerAvailGrid.GetPhone(PhoneType.Work)) And _
                       Not IsNothing(PassengerAvailGrid.GetInternet(InternetType.Email)) And _
                         Not IsNothing(PassengerAvailGrid.GetInternet(InternetType.Web)) Then
            Me.ErrorProvider.SetError(PassengerAvailGrid, "")
        End If

    End Sub


    ''' <summary>
    ''' Ticking the box sets pass_mister_UniId to 4 and requires a birth date. Unticking resets it
    ''' to 0 only when it still holds the child value 4.
    ''' </summary>
    Private Sub pass_Child_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles pass_Child.Validated
        ' A ticked child box needs a birth date: focus jumps to the date field and message 44 is
        ' shown. pass_mister_UniId is still set to 4 even when the date is missing.
        If pass_Child.Checked Then
            If pass_DateOfBirth.Text = "" Then
                pass_DateOfBirth.Focus()
                Me.ErrorProvider.SetError(Me.pass_DateOfBirth, GetMessage(44))
            End If
            Me.ParentTableCM.Current("pass_mister_UniId") = 4
        Else
            Me.ErrorProvider.SetError(Me.pass_DateOfBirth, "")
            ' The IsDBNull test with AndAlso runs first, so a DBNull value is never compared with
            ' 4.
            If Not IsDBNull(Me.ParentTableCM.Current("pass_mister_UniId")) AndAlso Me.ParentTableCM.Current("pass_mister_UniId") = 4 Then
                Me.ParentTableCM.Current("pass_mister_UniId") = 0
            End If
        End If
        ' Refresh pushes the changed row values back to the bound controls.
        Me.ParentTableCM.Refresh()
    End Sub

    ''' <summary>
    ''' Clears the birth-date mark set by pass_Child_Validated once a date is entered.
    ''' </summary>
    Private Sub pass_DateOfBirth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles pass_DateOfBirth.Validated
        If Not pass_DateOfBirth.Text = "" Then
            Me.ErrorProvider.SetError(Me.pass_DateOfBirth, "")
        End If
    End Sub

    ''' <summary>
    ''' Builds pass_Name as prefix, first and last name, each followed by a space except the last.
    ''' Only first and last names are trimmed. Example: "Dr", " Ann " and "Lee" give "Dr Ann Lee".
    ''' An empty first name gives "Dr Lee", and an empty last name leaves a trailing space, as in
    ''' "Dr Ann ".
    ''' </summary>
    Private Sub CreatePassengerName()
        'create passenger name from the components..

        If Me.n_pass_Prefix_UniId.Text = "" Then
            Me.ParentTableCM.Current.Item("pass_Name") = ""
        Else
            Me.ParentTableCM.Current.Item("pass_Name") = _
                 Me.n_pass_Prefix_UniId.Text & " "
        End If

        If c_pass_FirstName.Text <> "" Then
            Me.ParentTableCM.Current.Item("pass_Name") = _
                Me.ParentTableCM.Current.Item("pass_Name") + (c_pass_FirstName.Text.Trim + " ")
        End If
        If c_pass_LastName.Text <> "" Then
            Me.ParentTableCM.Current.Item("pass_Name") = _
                    Me.ParentTableCM.Current.Item("pass_Name") + c_pass_LastName.Text.Trim
        End If
        ' The built name is also written straight into c_pass_Name so the field shows it at once.
        c_pass_Name.Text = Me.ParentTableCM.Current.Item("pass_Name")
    End Sub

    ''' <summary>
    ''' Hides the three profile buttons and disables the main navigator so the parent record cannot
    ''' change while a new profile row is pending. prof_Date is filled with the server's date from
    ''' GETDATE as a short date string, and Refresh shows it in the bound control.
    ''' </summary>
    Private Sub AddNewProfileBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewProfileBTN.Click
        Me.AddNewProfileBTN.Visible = False
        Me.ModifyProfileBTN.Visible = False
        Me.DeleteProfileBTN.Visible = False
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = CaltaVik.Enums.FormStates.NavigatorDisabled
        Me.ProfileCM.AddNew()
        Me.ProfileCM.Current.Item("prof_Date") = CDate(ExecuteScalar("SELECT GETDATE()", Me.Connection, False)).ToShortDateString()
        Me.ProfileCM.Refresh()
        OpenCloseInput(Me.ProfilePNL, True, "INPUT", "CONTROL")

    End Sub

    ''' <summary>
    ''' Same lockout as adding, but the current profile row is edited instead of a new one being
    ''' created.
    ''' </summary>
    Private Sub ModifyProfileBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyProfileBTN.Click
        Me.AddNewProfileBTN.Visible = False
        Me.ModifyProfileBTN.Visible = False
        Me.DeleteProfileBTN.Visible = False
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = CaltaVik.Enums.FormStates.NavigatorDisabled
        OpenCloseInput(Me.ProfilePNL, True, "INPUT", "CONTROL")
    End Sub

    ''' <summary>
    ''' Deletes at once, without opening the panel. When no profile remains, modify and delete are
    ''' disabled until a save enables them again.
    ''' </summary>
    Private Sub DeleteProfileBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteProfileBTN.Click
        Me.ProfileCM.RemoveAt(ProfileCM.Position)

        If Me.ProfileCM.Count = 0 Then
            Me.ModifyProfileBTN.Enabled = False
            Me.DeleteProfileBTN.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Restores the buttons and sets the navigator back to the form's own FormState.
    ''' CancelCurrentEdit drops pending changes, and a row just created by AddNew is discarded with
    ''' them.
    ''' </summary>
    Private Sub CancelProfileBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelProfileBTN.Click
        Me.ErrorProvider.SetError(Me.prof_profiletype_UniId, "")
        Me.AddNewProfileBTN.Visible = True
        Me.ModifyProfileBTN.Visible = True
        Me.DeleteProfileBTN.Visible = True
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = Me.FormState

        Me.ProfileCM.CancelCurrentEdit()
        OpenCloseInput(Me.ProfilePNL, False, "INPUT", "CONTROL")
    End Sub

    ''' <summary>
    ''' A profile type is required: no selection or value 0 shows message 62 and leaves the panel
    ''' open. Otherwise the combo's display text is stored in profiletype_Name beside the id, and
    ''' EndCurrentEdit commits the row.
    ''' </summary>
    Private Sub SaveProfileBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveProfileBTN.Click
        If Me.prof_profiletype_UniId.SelectedIndex = -1 Or Me.prof_profiletype_UniId.SelectedValue = 0 Then
            Me.ErrorProvider.SetError(Me.prof_profiletype_UniId, GetMessage(62))
        Else

            Me.AddNewProfileBTN.Visible = True
            Me.ModifyProfileBTN.Visible = True
            Me.DeleteProfileBTN.Visible = True
            CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = Me.FormState


            Me.ProfileCM.Current("profiletype_Name") = Me.prof_profiletype_UniId.Text
            Me.ProfileCM.EndCurrentEdit()

            OpenCloseInput(Me.ProfilePNL, False, "INPUT", "CONTROL")
            ' At least one profile row exists after a save, so modify and delete are enabled
            ' again.
            Me.ModifyProfileBTN.Enabled = True
            Me.DeleteProfileBTN.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Uses the same rule as the save check, so the mark from message 62 clears once a real type is
    ''' chosen.
    ''' </summary>
    Private Sub prof_profiletype_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles prof_profiletype_UniId.Validated


        If Me.prof_profiletype_UniId.SelectedIndex <> -1 And Me.prof_profiletype_UniId.SelectedValue <> 0 Then
            Me.ErrorProvider.SetError(Me.prof_profiletype_UniId, "")
        End If
    End Sub

    ''' <summary>
    ''' Reloads reservations with the same query as LoadReservationsBTN_Click so the report matches
    ''' the current passenger. It then shows a progress text, copies the rows and opens the print
    ''' menu just below the button.
    ''' </summary>
    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click

        ' Load reservations to form's DataSet
        If ParentTableCM.Count > 0 Then
            Me.PassengerDS.istInfo.Rows.Clear()
            Dim SQLSTR As String = _
                 "SELECT res_UniId, res_Number, res_BookingDate, res_Price, " & _
                 "curr_Name, prog_Name, respass_pass_TechId FROM istReservation, " & _
                 "istReservationPassenger, istCurrency, istProgram WHERE " & _
                 "res_TechId = respass_res_TechId AND res_curr_UniId = curr_UniId AND " & _
                 "res_program_UniId = prog_UniId AND res_SysActive = 1 AND respass_SysActive = 1 " & _
                 "AND respass_pass_TechId = " & ParentTableCM.Current("pass_TechId").ToString
            Globals.ExecuteReader(SQLSTR, Nothing, Me.PassengerDS.istInfo, False, Nothing, -1)
        End If

        StatusLabel.Text = "Nyomtatvány készítése folyamatban..."


        ' Create DataTable for printing
        TransferDataToPrintDS()

        PrintMenu.ShowContextMenu(Me.PrintButton, New Point(0, 20))

        ' Replaces the progress text with the reservation count or the no-reservation message.
        RefreshStatusText()


    End Sub

    ''' <summary>
    ''' Shows the number of rows in istInfo, or a fixed message when there are none.
    ''' </summary>
    Private Sub RefreshStatusText()
        If Me.PassengerDS.istInfo.Rows.Count > 0 Then
            StatusLabel.Text = Me.PassengerDS.istInfo.Rows.Count.ToString & " foglalás összesen"
        Else
            StatusLabel.Text = "Nincs utashoz kapcsolt foglalás"
        End If
    End Sub

    ''' <summary>
    ''' Reuses _PrintViewTable across calls by clearing its rows, and creates it only on the first
    ''' call.
    ''' </summary>
    Protected Sub TransferDataToPrintDS()

        If Not _PrintViewTable Is Nothing Then
            _PrintViewTable.Rows.Clear()
        Else
            _PrintViewTable = New DataTable
        End If

        Dim ir As PassengerDS.istInfoRow
        ' ImportRow copies each istInfo row, so later changes to istInfo do not reach the copy.
        For Each ir In Me.PassengerDS.istInfo.Rows
            _PrintViewTable.ImportRow(ir)
        Next

    End Sub

    ''' <summary>
    ''' Opens a report preview of ListaUtasFoglalasai.rpt over PassengerDS, with the "Verzio"
    ''' parameter set to Globals.Version. It is shown through the MDI parent's FormBirth together
    ''' with this form.
    ''' </summary>
    Private Sub Command_PrintView_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Command_PrintView.Click

        Dim PFV As daldelorPrintView = New daldelorPrintView("ListaUtasFoglalasai.rpt", Me.PassengerDS, "", New String() {"Verzio"}, New String() {Globals.Version.ToString}, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
        CObj(Me.MdiParent).FormBirth(PFV, Me)

    End Sub

    ''' <summary>
    ''' Builds the same view as the preview command, prints it without showing it and then closes
    ''' it.
    ''' </summary>
    Private Sub Command_Print_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Command_Print.Click

        Dim PFV As daldelorPrintView = New daldelorPrintView("ListaUtasFoglalasai.rpt", Me.PassengerDS, "", New String() {"Verzio"}, New String() {Globals.Version.ToString}, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
        PFV.Print()
        PFV.Close()

    End Sub

    ''' <summary>
    ''' Builds the same view again, exports it and then closes it.
    ''' </summary>
    Private Sub Command_Save_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Command_Save.Click

        Dim PFV As daldelorPrintView = New daldelorPrintView("ListaUtasFoglalasai.rpt", Me.PassengerDS, "", New String() {"Verzio"}, New String() {Globals.Version.ToString}, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
        PFV.Export()
        PFV.Close()

    End Sub

End Class
