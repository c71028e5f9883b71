' Edits passenger records: it sets up the search grid, the lookup lists, the passenger source with
' its profile child source and paging, then reacts to the form's lifecycle events. The form state
' decides which profile buttons and the transfer check box are usable, and position changes and
' cancels re-sync the check box from pass_client_TechId_Transfered. On save, _Save checks the
' fields flagged in the required-field table, allows at most one address of each kind and looks
' for active passengers with the same compressed name. _Saveing can turn the passenger into a
' customer inside the save transaction. A linked client is set through _Paste and removed by
' Delete_Command.
Partial Public Class daldelorPassenger
    Inherits CaltaVik.DataForm

#Region " Azonosító adatok megadása "

    ''' <summary>
    ''' Runs once when the base form starts up and registers what it needs: search columns, lookup
    ''' tables, the parent and child data sources and the page size.
    ''' </summary>
    Private Sub daldelorPassenger_InitializeDataForm() Handles Me._InitializeDataForm

        SetNaviButtons(True, True, True, True, True, False, True)


        ' Keresés értékeinek megadása
        Dim ColumnHeader As String() = New String(9) {"ID", _
                                                      "Törzsszám", _
                                                      "Név", _
                                                      "Születési dátum", _
                                                      "Gyermek", _
                                                      "Igazolványszám", _
                                                      "Anyja neve", _
                                                      "Etikett", _
                                                      "Felvitel dátuma", _
                                                      "Tiltott"}
        Dim ColumnName As String() = New String(9) {"pass_UniId", _
                                                    "pass_Code", _
                                                    "pass_Name", _
                                                    "pass_DateOfBirth", _
                                                    "pass_Child", _
                                                    "pass_CertNumber", _
                                                    "pass_MotherName", _
                                                    "pass_Etiquette", _
                                                    "pass_Date", _
                                                    "pass_Banned"}
        ' The ID column is given width 0 and every other column 100.
        Dim ColumnSize As Short() = New Short(10) {0, 100, 100, 100, 100, 100, 100, 100, 100, 100, 100}
        InitSearch(ColumnHeader, ColumnName, ColumnSize)

        ' Each lookup loads only active rows, sorted by name. Media, profile type and sex get "---
        ' Üres ---" as their extra text, and the others get an empty string.
        AddAssistantView("SELECT mist_UniId, mist_Name FROM istMister WHERE mist_SysActive = 1 ORDER BY mist_Name", PassengerDS.istMister, "", 1)
        AddAssistantView("SELECT prefix_UniId, prefix_Name FROM istPrefix WHERE prefix_SysActive = 1 ORDER BY prefix_Name", PassengerDS.istPrefix, "", 1)
        AddAssistantView("SELECT media_UniId, media_Name FROM istMedia WHERE media_SysActive = 1 ORDER BY media_Name", PassengerDS.istMedia, "--- Üres ---", 1)
        AddAssistantView("SELECT profiletype_UniId, profiletype_Name FROM istProfileType WHERE profiletype_SysActive = 1 ORDER BY profiletype_Name", PassengerDS.istProfileType, "--- Üres ---", 1)

        AddAssistantView("SELECT office_TechId, office_Name FROM istOffice WHERE office_SysActive = 1 ORDER BY office_Name", PassengerDS.istOffice, "", -1)
        AddAssistantView("SELECT user_TechId, user_Name FROM istUser WHERE user_SysActive = 1 ORDER BY user_Name", PassengerDS.istUser, "", -1)
        ' No active filter is used here because _Save reads passreqfield_SysActive for each row
        ' itself. _Save also picks the check by row index, so the order of these rows decides
        ' which field each row controls. With no ORDER BY, that order is whatever the server
        ' returns.
        AddAssistantView("SELECT passreqfield_UniId, passreqfield_SysActive, passreqfield_Name, passreqfield_Value FROM istPassengerRequiredField", PassengerDS.istPassengerRequiredField, "", -1)
        ' Only active cities flagged city_Hungarian = 1 are loaded.
        AddAssistantView("SELECT city_UniId, city_Name, city_PostCode, city_region_UniId, city_county_UniId FROM istCity WHERE city_SysActive = 1 AND city_Hungarian = 1", PassengerDS.istCity, "", -1)

        AddAssistantView("SELECT * FROM istSex", PassengerDS.istSex, "--- Üres ---", 1)

        SetParentDataSource(PassengerDA, "pass_FirstName, pass_LastName", "pass_SysActive=1")
        ' Profiles are tied to the passenger through pass_TechId = prof_pass_TechId. ProfileCM,
        ' set in Load, tracks this child list.
        AddChildDataSource(PassengerDS.istProfile, ProfileDA, "pass_TechId", "prof_pass_TechId", True)
        SetPageing(10)

    End Sub

    ''' <summary>
    ''' Turns form states into control states. A state not listed here leaves the controls as they
    ''' were.
    ''' </summary>
    Private Sub daldelorPassenger__FormStateChanged(ByVal Sender As Object, _
                                               ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) _
                                               Handles Me._FormStateChanged

        Select Case e.FormState

            Case (CaltaVik.Enums.FormStates.Browse)
                ' In Browse the profile panel is read-only and every profile action and the
                ' transfer box are off, so none of them can be used without an edit in progress.
                CaltaVik.Globals.OpenCloseInput(ProfilePNL, False, "INPUT", "CONTROL")
                AddNewProfileBTN.Enabled = False
                ModifyProfileBTN.Enabled = False
                DeleteProfileBTN.Enabled = False
                TransferToClient.Enabled = False

            Case (CaltaVik.Enums.FormStates.AddNew)
                c_pass_FirstName.Focus()
                AddNewProfileBTN.Enabled = True
                ' A new passenger starts with no info rows from the record shown before it. The
                ' transfer box starts unchecked, so no customer is created unless the user ticks
                ' it.
                PassengerDS.istInfo.Rows.Clear()
                TransferToClient.Enabled = True
                TransferToClient.Checked = False

            Case (CaltaVik.Enums.FormStates.Modify)
                c_pass_FirstName.Focus()
                AddNewProfileBTN.Enabled = True
                ' Modify and Delete stay as Browse left them, which is disabled, when there are no
                ' profile rows to act on.
                If ProfileCM.Count > 0 Then
                    ModifyProfileBTN.Enabled = True
                    DeleteProfileBTN.Enabled = True
                End If

                ' A passenger can be transferred only while no customer id is stored (the value is
                ' 0). Once the id is set, the box is locked for that record.
                TransferToClient.Enabled = ParentTableCM.Current("pass_client_TechId_Transfered") = 0

            Case (CaltaVik.Enums.FormStates.Paste)
                c_pass_Name.Focus()

        End Select

    End Sub

    ''' <summary>
    ''' Stamps the new row with the logged-in user and the client office, both read late-bound from
    ''' the MDI parent, and with the entry date.
    ''' </summary>
    Private Sub daldelorPassenger__AddNew() Handles Me._AddNew

        ParentTableCM.Current("pass_User_TechId") = CObj(MdiParent).User_View.TechId
        ParentTableCM.Current("pass_Office_TechId") = CObj(MdiParent).OfficeTechID_Client
        ' The date comes from the database server through GETDATE, so the workstation clock plays
        ' no part. Only the date part is kept, as a short date string in the current culture.
        ParentTableCM.Current("pass_Date") = CDate(CaltaVik.Globals.ExecuteScalar("SELECT GETDATE()", Connection, False)).ToShortDateString
        ' Refresh pushes the values written into the current row out to the bound controls.
        ParentTableCM.Refresh()

    End Sub

#End Region

#Region " Mentés és Beillesztés "

    ''' <summary>
    ''' Runs on e.Transaction, so the stored procedure and the read-back commit or roll back
    ''' together with the rest of the save. For example, with the box ticked and
    ''' pass_client_TechId_Transfered = 0 the procedure runs, and if the value is already set it is
    ''' skipped.
    ''' </summary>
    Private Sub daldelorPassenger__Saveing(ByVal Sender As Object, _
                                      ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saveing

        If TransferToClient.Checked And ParentTableCM.Current("pass_client_TechId_Transfered") = 0 Then
            Dim cmd As SqlClient.SqlCommand = Connection.CreateCommand
            cmd.Transaction = e.Transaction
            cmd.CommandText = "EXEC [dbo].[istTransferPassangerToClient] @TechId"
            ' The @TechId parameter stays on cmd, so the SELECT set up below reuses it without
            ' adding it again.
            cmd.Parameters.Add(New SqlClient.SqlParameter("@TechId", ParentTableCM.Current("pass_TechId")))
            cmd.ExecuteNonQuery()
            ' The row on screen takes the customer made, so a later save keeps the link.
            cmd.CommandText = "SELECT pass_client_TechId_Transfered FROM istPassenger WHERE pass_TechId = @TechId AND pass_SysActive = 1"
            ParentTableCM.Current("pass_client_TechId_Transfered") = cmd.ExecuteScalar()
        End If

    End Sub

    ''' <summary>
    ''' Gathers every problem in one pass. Problems with single fields are marked on their own
    ''' controls and set e.Cancel straight away. Missing contact entries are collected in
    ''' ErrorString and shown together on PassengerAvailGrid near the end.
    ''' </summary>
    Private Sub daldelorPassenger__Save(ByVal Sender As Object, _
                                   ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save

        Dim ErrorString As String = ""

        '--------------------------------------------------------------------------------------

        For I As Integer = 0 To PassengerDS.istPassengerRequiredField.Rows.Count - 1
            ' A row counts only when both passreqfield_Value and passreqfield_SysActive are true.
            ' Rows past index 17 match no case and are ignored.
            If PassengerDS.istPassengerRequiredField.Rows(I)("passreqfield_Value") And _
               PassengerDS.istPassengerRequiredField.Rows(I)("passreqfield_SysActive") Then

                ' The row index chooses the check. For example, if the third row (I = 2) is active
                ' and required, the sex selection is tested.
                Select Case I

                    Case 0
                        Dim Message As String = ""
                        ' When both names are missing, messages 42 and 43 are joined by a newline
                        ' and shown on n_pass_Mister_UniId, not on the name boxes.
                        If c_pass_FirstName.Text = "" Then Message = CaltaVik.Globals.GetMessage(42)
                        If c_pass_LastName.Text = "" Then
                            If Message.Length > 0 Then
                                Message &= (Environment.NewLine & CaltaVik.Globals.GetMessage(43))
                            Else
                                Message = CaltaVik.Globals.GetMessage(43)
                            End If
                        End If
                        If Message.Length > 0 Then
                            ErrorProvider.SetError(n_pass_Mister_UniId, Message)
                            e.Cancel = True
                        End If

                    Case 1
                        If pass_DateOfBirth.Text = "" Then
                            ErrorProvider.SetError(pass_DateOfBirth, CaltaVik.Globals.GetMessage(44))
                            e.Cancel = True
                        End If

                    Case 2
                        ' Having no selection (-1) or the list entry at index 2 both count as
                        ' missing.
                        If i_pass_Sex.SelectedIndex = 2 Or i_pass_Sex.SelectedIndex = -1 Then
                            ErrorProvider.SetError(i_pass_Sex, CaltaVik.Globals.GetMessage(48))
                            e.Cancel = True
                        End If

                    Case 3
                        If c_pass_MotherName.Text = "" Then
                            ErrorProvider.SetError(c_pass_MotherName, CaltaVik.Globals.GetMessage(45))
                            e.Cancel = True
                        End If

                    Case 4
                        If c_pass_CertNumber.Text = "" Then
                            ErrorProvider.SetError(c_pass_CertNumber, CaltaVik.Globals.GetMessage(46))
                            e.Cancel = True
                        End If

                    Case 5
                        ' If either certificate date is empty, one error is shown, and it is
                        ' placed on the fill-out date control.
                        If pass_CertFillOutDate.Text = "" Or pass_CertExpDate.Text = "" Then
                            ErrorProvider.SetError(pass_CertFillOutDate, CaltaVik.Globals.GetMessage(47))
                            e.Cancel = True
                        End If

                    Case 6
                        ' Media value 0 or having no selection counts as missing.
                        If n_pass_Media.SelectedValue = 0 Or n_pass_Media.SelectedIndex = -1 Then
                            ErrorProvider.SetError(n_pass_Media, CaltaVik.Globals.GetMessage(49))
                            e.Cancel = True
                        End If

                    Case 7
                        ' This case can assign ErrorString directly because no earlier case writes
                        ' to it. Later cases append with a newline, so a missing residence and a
                        ' missing mobile give message 50, a line break, then message 57.
                        If PassengerAvailGrid.GetAddress(CaltaVik.Avail.AddressType.Residence).Address = "" Then
                            ErrorString = CaltaVik.Globals.GetMessage(50)
                        End If

                    Case 8
                        If PassengerAvailGrid.GetAddress(CaltaVik.Avail.AddressType.PremierResidence).Address = "" Then
                            If ErrorString.Length > 0 Then
                                ErrorString &= (Environment.NewLine & CaltaVik.Globals.GetMessage(51))
                            Else
                                ErrorString = CaltaVik.Globals.GetMessage(51)
                            End If
                        End If

                    Case 9
                        If PassengerAvailGrid.GetAddress(CaltaVik.Avail.AddressType.Invoice).Address = "" Then
                            If ErrorString.Length > 0 Then
                                ErrorString &= (Environment.NewLine & CaltaVik.Globals.GetMessage(52))
                            Else
                                ErrorString = CaltaVik.Globals.GetMessage(52)
                            End If
                        End If

                    Case 10
                        If PassengerAvailGrid.GetAddress(CaltaVik.Avail.AddressType.Post).Address = "" Then
                            If ErrorString.Length > 0 Then
                                ErrorString &= (Environment.NewLine & CaltaVik.Globals.GetMessage(53))
                            Else
                                ErrorString = CaltaVik.Globals.GetMessage(53)
                            End If
                        End If

                    Case 11
                        If PassengerAvailGrid.GetPhone(CaltaVik.Avail.PhoneType.Home).Number = "" Then
                            If ErrorString.Length > 0 Then
                                ErrorString &= (Environment.NewLine & CaltaVik.Globals.GetMessage(55))
                            Else
                                ErrorString = CaltaVik.Globals.GetMessage(55)
                            End If
                        End If

                    Case 12
                        If PassengerAvailGrid.GetPhone(CaltaVik.Avail.PhoneType.Business).Number = "" Then
                            If ErrorString.Length > 0 Then
                                ErrorString &= (Environment.NewLine & CaltaVik.Globals.GetMessage(56))
                            Else
                                ErrorString = CaltaVik.Globals.GetMessage(56)
                            End If
                        End If

                    Case 13
                        If PassengerAvailGrid.GetPhone(CaltaVik.Avail.PhoneType.Mobile).Number = "" Then
                            If ErrorString.Length > 0 Then
                                ErrorString &= (Environment.NewLine & CaltaVik.Globals.GetMessage(57))
                            Else
                                ErrorString = CaltaVik.Globals.GetMessage(57)
                            End If
                        End If

                    Case 14
                        If PassengerAvailGrid.GetPhone(CaltaVik.Avail.PhoneType.Fax).Number = "" Then
                            If ErrorString.Length > 0 Then
                                ErrorString &= (Environment.NewLine & CaltaVik.Globals.GetMessage(58))
                            Else
                                ErrorString = CaltaVik.Globals.GetMessage(58)
                            End If
                        End If

                    Case 15
                        If PassengerAvailGrid.GetInternet(CaltaVik.Avail.InternetType.Mail).Address = "" Then
                            If ErrorString.Length > 0 Then
                                ErrorString &= (Environment.NewLine & CaltaVik.Globals.GetMessage(59))
                            Else
                                ErrorString = CaltaVik.Globals.GetMessage(59)
                            End If
                        End If

                    Case 16
                        If PassengerAvailGrid.GetInternet(CaltaVik.Avail.InternetType.WebPage).Address = "" Then
                            If ErrorString.Length > 0 Then
                                ErrorString &= (Environment.NewLine & CaltaVik.Globals.GetMessage(60))
                            Else
                                ErrorString = CaltaVik.Globals.GetMessage(60)
                            End If
                        End If

                    Case 17
                        ' The error on c_client_Name is removed in _Paste once a client name has
                        ' been filled in.
                        If c_client_Name.Text = "" Then
                            ErrorProvider.SetError(c_client_Name, CaltaVik.Globals.GetMessage(54))
                            e.Cancel = True
                        End If

                End Select
            End If
        Next

        ' These checks use AvailGrid, not PassengerAvailGrid. GetAllAddress may return Nothing
        ' when there is no such address, which is why each result is tested first. Two or more
        ' residence, invoice or post addresses cancel the save and leave at once, so the checks
        ' that follow and the duplicate search do not run.
        If Not IsNothing(AvailGrid.GetAllAddress(CaltaVik.Avail.AddressType.Residence)) Then
            If AvailGrid.GetAllAddress(CaltaVik.Avail.AddressType.Residence).Length > 1 Then
                ErrorProvider.SetError(AvailGrid, "Egynél több lakcím nem megengedett.")
                e.Cancel = True
                Exit Sub
            End If
        End If

        If Not IsNothing(AvailGrid.GetAllAddress(CaltaVik.Avail.AddressType.Invoice)) Then
            If AvailGrid.GetAllAddress(CaltaVik.Avail.AddressType.Invoice).Length > 1 Then
                ErrorProvider.SetError(AvailGrid, "Egynél több számlázási cím nem megengedett.")
                e.Cancel = True
                Exit Sub
            End If
        End If

        If Not IsNothing(AvailGrid.GetAllAddress(CaltaVik.Avail.AddressType.Post)) Then
            If AvailGrid.GetAllAddress(CaltaVik.Avail.AddressType.Post).Length > 1 Then
                ErrorProvider.SetError(AvailGrid, "Egynél több postai cím nem megengedett.")
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' A child needs a birth date even when the required-field table does not ask for one.
        If pass_DateOfBirth.Text = "" And pass_Child.Checked Then
            ErrorProvider.SetError(pass_DateOfBirth, CaltaVik.Globals.GetMessage(44))
            e.Cancel = True
        End If

        ' All contact messages gathered in the loop appear as one error on PassengerAvailGrid.
        If ErrorString.Length > 0 Then
            ErrorProvider.SetError(PassengerAvailGrid, ErrorString)
            e.Cancel = True
        End If

        ' The compressed name is written even when the save is being cancelled. The duplicate
        ' search below uses this stored value.
        ParentTableCM.Current("pass_CompressedName") = CaltaVik.Globals.NameCompression(c_pass_Name.Text)

        '--------------------------------------------------------------------------------------
        If (FormState = CaltaVik.Enums.FormStates.AddNew Or FormState = CaltaVik.Enums.FormStates.Modify) And e.Cancel = False Then


            ' Row 0, with ID 0, stands for the record being saved, with its residence address
            ' taken from AvailGrid. Any matches found are added after it, so the dialog can show
            ' them side by side.
            Dim ResultTable As PassengerDS.DuplicationCheckDataTable
            Dim Row As DataRow
            ResultTable = New PassengerDS.DuplicationCheckDataTable

            Row = ResultTable.NewRow
            Row("ID") = 0
            Row("Name") = ParentTableCM.Current("pass_Name")
            Row("PostCode") = AvailGrid.GetAddress(CaltaVik.Avail.AddressType.Residence).PostCode
            Row("City") = AvailGrid.GetAddress(CaltaVik.Avail.AddressType.Residence).City
            Row("Address") = AvailGrid.GetAddress(CaltaVik.Avail.AddressType.Residence).Address

            ResultTable.Rows.Add(Row)

            Dim Str As String
            Dim DT As DataTable
            If (FormState = CaltaVik.Enums.FormStates.AddNew) Then
                ' For a new record, every active passenger with the same compressed name counts.
                ' Single quotes are doubled so a name such as O'Neil still forms a valid string
                ' literal.
                Str = "SELECT pass_UniId, pass_Name, avail_PostCode, avail_City, avail_Address " & _
                      "FROM istPassenger " & _
                      "LEFT OUTER JOIN objAvail ON avail_ForeignTable = 'istPassenger' AND " & _
                      "avail_ForeignId = pass_TechId AND " & _
                      "avail_Home = 1 AND " & _
                      "avail_AvailType = 0 " & _
                      "WHERE pass_SysActive = 1 AND pass_CompressedName = '" & Replace(CStr(ParentTableCM.Current("pass_CompressedName")), "'", "''") & "'"
                ' The LEFT OUTER JOIN keeps passengers that have no matching avail row, with null
                ' address columns. A passenger with several rows where avail_Home = 1 and
                ' avail_AvailType = 0 appears once for each row.
                DT = CaltaVik.Globals.ExecuteReader(Str, Me.Connection, Nothing, False, Nothing, -1)
            Else
                ' When modifying, the edited record itself is left out by its pass_TechId, so it
                ' cannot match itself.
                Str = "SELECT pass_UniId, pass_Name, avail_PostCode, avail_City, avail_Address " & _
                      "FROM istPassenger " & _
                      "LEFT OUTER JOIN objAvail ON avail_ForeignTable = 'istPassenger' AND " & _
                      "avail_ForeignId = pass_TechId AND " & _
                      "avail_Home = 1 AND " & _
                      "avail_AvailType = 0 " & _
                      "WHERE pass_SysActive = 1 AND pass_CompressedName = '" & _
                      Replace(CStr(ParentTableCM.Current("pass_CompressedName")), "'", "''") & "' AND pass_TechId <> " & _
                      ParentTableCM.Current("pass_TechId").ToString
                DT = CaltaVik.Globals.ExecuteReader(Str, Me.Connection, Nothing, False, Nothing, -1)
            End If


            ' With no matches, e.Cancel stays False and the save goes on.
            If DT.Rows.Count = 0 Then
                Me.Show()
                Exit Sub
            Else
                ' The form is hidden while the duplicate dialog is open and shown again after it
                ' closes.
                Me.Hide()

                For I As Integer = 0 To DT.Rows.Count - 1
                    Row = ResultTable.NewRow
                    Row("ID") = DT.Rows(I)("pass_UniId")
                    Row("Name") = DT.Rows(I)("pass_Name")
                    Row("PostCode") = DT.Rows(I)("avail_PostCode")
                    Row("City") = DT.Rows(I)("avail_City")
                    Row("Address") = DT.Rows(I)("avail_Address")

                    ResultTable.Rows.Add(Row)
                Next

                Dim DCF As New CaltaVik.DuplicationCheckForm(Me, ResultTable)
                ' Both Cancel and OK stop the save. Any other dialog result leaves e.Cancel False.
                Select Case DCF.ShowDialog

                    Case DialogResult.Cancel
                        e.Cancel = True

                    Case DialogResult.OK
                        e.Cancel = True

                End Select
                Me.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Links the passenger to a pasted client by copying its name and client_TechId, then refreshes
    ''' the bound controls.
    ''' </summary>
    Private Sub daldelorPassenger__Paste(ByVal Sender As Object, _
                                    ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Paste

        ParentTableCM.Current("client_Name") = e.DataRowView("client_Name")
        ParentTableCM.Current("pass_client_TechId") = e.DataRowView("client_TechId")
        ParentTableCM.Refresh()

        ' This clears the required-client error raised by row 17 in _Save once a client name is
        ' present.
        If c_client_Name.Text <> "" Then
            ErrorProvider.SetError(c_client_Name, "")
        End If
    End Sub

#End Region

#Region " Bővíthető Törlés "

    ''' <summary>
    ''' Removes the error marks that _Save can set, so an edit that is given up leaves no stale
    ''' warnings.
    ''' </summary>
    Private Sub daldelorPassenger__Canceled() Handles Me._Canceled

        ErrorProvider.SetError(n_pass_Mister_UniId, "")
        ErrorProvider.SetError(pass_DateOfBirth, "")
        ErrorProvider.SetError(i_pass_Sex, "")
        ErrorProvider.SetError(c_pass_MotherName, "")
        ErrorProvider.SetError(c_pass_CertNumber, "")
        ErrorProvider.SetError(c_pass_CertNumber, "")
        ErrorProvider.SetError(n_pass_Media, "")
        ErrorProvider.SetError(PassengerAvailGrid, "")
        ErrorProvider.SetError(c_client_Name, "")
        ErrorProvider.SetError(pass_CertFillOutDate, "")

        ' Re-runs the position logic so the info rows and the transfer box match the record again
        ' after the edit is undone; with no passenger (Új given up on an empty list) there is no record to match, as
        ' the framework raises _PositonChanged only for one.
        If ParentTableCM.Position > -1 Then daldelorPassenger__PositonChanged()

    End Sub

    Private Sub daldelorPassenger__Delete(ByVal Sender As Object, _
                                     ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete

        ' Only sets the confirmation text, which is message 63.
        e.ConfirmMessage = CaltaVik.Globals.GetMessage(63)

    End Sub

    ''' <summary>
    ''' Info rows belong to one record, so they are cleared on every move. The box is ticked when a
    ''' customer id above 0 is already stored.
    ''' </summary>
    Private Sub daldelorPassenger__PositonChanged() Handles Me._PositonChanged

        PassengerDS.istInfo.Rows.Clear()
        TransferToClient.Checked = ParentTableCM.Current("pass_client_TechId_Transfered") > 0

    End Sub
#End Region

    Private Sub daldelorPassenger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ProfileCM must be set here, before any edit starts, because the Modify state branch
        ' reads ProfileCM.Count.
        ProfileCM = CType(Me.BindingContext.Item(ProfileView), CurrencyManager)

    End Sub

    ''' <summary>
    ''' Surrounding spaces are trimmed only in the editing states, so in Browse the bound text is
    ''' never changed.
    ''' </summary>
    Private Sub c_pass_FirstName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_pass_FirstName.Leave

        If FormState = CaltaVik.Enums.FormStates.AddNew Or _
           FormState = CaltaVik.Enums.FormStates.Modify Or _
           FormState = CaltaVik.Enums.FormStates.Paste Then
            c_pass_FirstName.Text = c_pass_FirstName.Text.Trim
        End If

    End Sub

    Private Sub c_pass_LastName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_pass_LastName.Leave

        If FormState = CaltaVik.Enums.FormStates.AddNew Or _
           FormState = CaltaVik.Enums.FormStates.Modify Or _
           FormState = CaltaVik.Enums.FormStates.Paste Then
            c_pass_LastName.Text = c_pass_LastName.Text.Trim
        End If

    End Sub

    ''' <summary>
    ''' Opens PartnerMenu as a context menu just below the customer button, 18 pixels down from its
    ''' top-left corner.
    ''' </summary>
    Private Sub CustomerBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerBTN.Click

        PartnerMenu.ShowContextMenu(CustomerBTN, New Point(0, 18))

    End Sub

    Private Sub Insert_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Insert_Command.Click

        ' Opens a client form of type FirmClient for the Passenger form type. The MDI parent's
        ' FormBirth receives Me along with it.
        Dim daldelor As New daldelorClient(CaltaVik.Enums.ClientType.FirmClient, CaltaVik.Enums.FormTypes.Passenger)
        CObj(MdiParent).FormBirth(daldelor, Me)

    End Sub

    Private Sub Delete_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Delete_Command.Click

        ' Unlinks the client by blanking the name and setting the id to 0. If row 17 of the
        ' required-field table is active, the next save then fails on the empty client name.
        ParentTableCM.Current("client_Name") = ""
        ParentTableCM.Current("pass_client_TechId") = 0
        ParentTableCM.Refresh()

    End Sub

End Class
