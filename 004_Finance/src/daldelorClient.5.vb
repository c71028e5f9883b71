' Manages the client/partner data form by handling the lifecycle events raised by the
' CaltaVik.DataForm base: initialization, new record, state change, save, delete and paste check.
' _ClientType (partner, client or supplier) drives the window title, the default row filter, the
' @ClientType adapter parameter, new-record flags and which type checkboxes stay editable. Save
' first runs the field checks switched on by istClientRequiredField rows, then the fixed checks,
' and only when nothing cancelled it searches for duplicate names and asks the user.
' ParentTableCM's current row and ErrorProvider are shared by all handlers, and the error marks
' set during Save are cleared when the form returns to the Undefined state.
Imports System.Data.SqlClient
Imports CaltaVik.Enums
Imports CaltaVik.Globals
Imports CaltaVik.EventArgs
Imports CaltaVik.Utils
Imports CaltaVik.Avail
Imports System.Web.Mail
Imports C1.Win.C1Command

Partial Public Class daldelorClient
    Inherits CaltaVik.DataForm

#Region "Form"

    Private Sub daldelorClient__InitializeDataForm() Handles Me._InitializeDataForm
        Dim f As String 'Az alapértelmezett szűrésben használatos feltétel
        '---------------------
        Select Case _ClientType
            Case CaltaVik.Enums.ClientType.Partner
                Me.Text = "Partnerek"
                ' The partner view restricts on neither type flag, so its default filter starts
                ' empty and only _FilterSQL can narrow it.
                f = ""
                ClientDA.SelectCommand.Parameters("@ClientType").Value = 0
            Case CaltaVik.Enums.ClientType.Client
                Me.Text = "Vevők"
                f = "client_Client=1"
                ClientDA.SelectCommand.Parameters("@ClientType").Value = 1
            Case CaltaVik.Enums.ClientType.Supplier
                Me.Text = "Szállítók"
                f = "client_Supplier=1"
                ClientDA.SelectCommand.Parameters("@ClientType").Value = 2
        End Select
        'Ha az ügynök a saját partnereit szeretné csak megnézni:
        If _FilterSQL.Length > 0 Then
            ' " AND " is inserted only when f already holds a type condition, so the partner case
            ' yields just the agent filter.
            If f.Length > 0 Then
                f &= " AND " & _FilterSQL
            Else
                f &= _FilterSQL
            End If
            ' Unlike f, the adapter parameter always carries its own leading "AND ", so the select
            ' command receives a condition fragment and not a standalone expression.
            ClientDA.SelectCommand.Parameters("@FilterSQL").Value = "AND " & _FilterSQL
        Else
            ClientDA.SelectCommand.Parameters("@FilterSQL").Value = ""
        End If
        '----------------------
        InitSearch( _
                New String() {"ID", "Partner neve", "Partnerkód"}, _
                New String() {"client_UniId", "client_Name", "client_Code"}, _
                New Short() {0, 300, 100})
        ' The same GetAccess(112, Nothing) result is passed for three of the seven navigation
        ' flags, so one access right gates all three buttons.
        SetNaviButtons(True, GetAccess(112, Nothing), GetAccess(112, Nothing), GetAccess(112, Nothing), True, False, True)

        ' The office and user lookups pass "" and -1 and get no extra entry, while the later
        ' lookups pass "--- Üres ---" with 1.
        Me.AddAssistantView("SELECT office_TechId, office_Name FROM istOffice WHERE office_SysActive = 1 ORDER BY office_Name", _
            Me.ClientDS.istOffice, "", -1)

        Me.AddAssistantView("SELECT user_TechId, user_Name FROM istUser WHERE user_SysActive = 1 ORDER BY user_Name", _
            Me.ClientDS.istUser, "", -1)

        Me.AddAssistantView("SELECT country_UniId, country_NameHun FROM istCountry WHERE country_SysActive = 1 ORDER BY country_NameHun", _
            Me.ClientDS.istCountry, "--- Üres ---", 1)

        Me.AddAssistantView("SELECT clienttype_UniId, clienttype_Name FROM istClientType WHERE clienttype_SysActive = 1 ORDER BY clienttype_Name", _
            Me.ClientDS.istClientType, "--- Üres ---", 1)

        ' Loads every active client into istClientRef as a lookup list; it has no type or agent
        ' filter, unlike the main view.
        Me.AddAssistantView("SELECT client_TechId, client_Name FROM istClient WHERE client_SysActive = 1 ORDER BY client_Name", _
            Me.ClientDS.istClientRef, "--- Üres ---", 1)

        ' This query has no ORDER BY, and Save reads the rows by position 0 to 14, so the order
        ' the rows come back in decides which field check each row switches on.
        Me.AddAssistantView("SELECT clientreqfield_UniId, clientreqfield_SysActive, clientreqfield_Name, clientreqfield_Value FROM istClientRequiredField", _
            Me.ClientRequiredFieldDS.istClientRequiredField, "", -1)

        'Alapértelmezett szűrés
        SetParentDataSource(Me.ClientDA, "client_Name", f)

        ' Paging is set after the parent data source, as the last step of initialization.
        SetPageing(10)
    End Sub

    Private Sub daldelorClient__AddNew() Handles Me._AddNew
        ' MdiParent is cast to Object, so User_View and OfficeTechID_Client are resolved late
        ' bound at run time; the parent form must expose both or a new record fails.
        Me.ParentTableCM.Current("client_User_TechId") = CType(Me.MdiParent, Object).User_View.TechId
        Me.ParentTableCM.Current("client_Office_TechId") = CType(Me.MdiParent, Object).OfficeTechID_Client

        ' The record date comes from the database server's GETDATE() rather than the local clock,
        ' so every workstation stamps the same time base.
        Me.ParentTableCM.Current("client_Date") = CType(ExecuteScalar("SELECT GETDATE()", Connection, False), Date)

        'Az új partner megadja a típusát
        Select Case _ClientType
            ' In the partner view neither flag is preset, so the user must tick one before Save
            ' accepts the record.
            Case CaltaVik.Enums.ClientType.Client
                Me.ParentTableCM.Current("client_Client") = 1
            Case CaltaVik.Enums.ClientType.Supplier
                Me.ParentTableCM.Current("client_Supplier") = 1
        End Select

        If _ClientCodeIsNumber Then
            ' Sorting by length first and then by value picks the numerically largest code even
            ' though the column is compared as text; with codes "99", "100000" and "100001" the
            ' top row is "100001" and the new code is "100002".
            Dim ClientCode As String = CStr(ExecuteScalar("SELECT TOP 1 client_KeepBookingClientCode FROM istClient WHERE client_sysactive=1 AND ISNUMERIC(client_KeepBookingClientCode)=1 ORDER BY LEN(client_KeepBookingClientCode) DESC, client_KeepBookingClientCode DESC", Connection, False))
            ' With no numeric code on any active client, numbering starts at "100000".
            If ClientCode Is Nothing Then
                Me.ParentTableCM.Current("client_KeepBookingClientCode") = "100000"
            Else
                Me.ParentTableCM.Current("client_KeepBookingClientCode") = (CInt(ClientCode) + 1).ToString
            End If
        End If

        ' Refresh pushes the defaults written to the current row out to the bound controls.
        Me.ParentTableCM.Refresh()

        'Iroda alapból nincs check-elve
        Me.OfficeCHB.Checked = False
        ' New records start with the travel agency panel disabled; for existing rows
        ' FormStateChanged enables it from client_trag_UniId.
        Me.AgencyTypePanel.Enabled = False
    End Sub

    Private Sub daldelorClient__FormStateChanged( _
            ByVal Sender As Object, _
            ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) _
            Handles Me._FormStateChanged

        ' Name gets focus in every mode where the user types, including search.
        If e.FormState = FormStates.AddNew Or e.FormState = FormStates.Edit Or e.FormState = FormStates.Search Then
            Me.c_client_Name.Focus()
        End If

        If e.FormState = FormStates.Edit Then

            ' These two run on every switch to Edit so the booking code box and agency fields
            ' match the record being edited.
            SetBookingCodeTextBoxEnabled()
            SetTravelAgencyFields()

            'Nem lehet saját magára hivatkozni a kapcsolódó partnerek között.
            If ParentView.Count > 0 Then
                ' Hides the edited client from ClientView so it cannot be picked as its own
                ' related partner; guarded by ParentView.Count because Current needs a row.
                ClientView.RowFilter = "client_TechId<>" & Me.ParentTableCM.Current("client_TechId").ToString
                Me.ParentTableCM.Refresh()
            End If
        End If

        'Disable checkboxes that are indicating client type in edit and new modes
        If e.FormState = FormStates.AddNew Or e.FormState = FormStates.Edit Then
            ' The checkbox matching the view's own type is locked, so a record opened from the
            ' client or supplier list keeps that type, while the partner view leaves both
            ' editable.
            Select Case _ClientType
                Case CaltaVik.Enums.ClientType.Partner
                    Me.client_Client.Enabled = True
                    Me.client_Supplier.Enabled = True
                Case CaltaVik.Enums.ClientType.Client
                    Me.client_Client.Enabled = False
                    Me.client_Supplier.Enabled = True

                Case CaltaVik.Enums.ClientType.Supplier
                    Me.client_Client.Enabled = True
                    Me.client_Supplier.Enabled = False
            End Select

            ' BrokerageZoneBTN is off during editing; its state is worked out again by
            ' SetBrokerageZoneBTNState when the form returns to Undefined.
            Me.BrokerageZoneBTN.Enabled = False
        Else
            ' Outside AddNew and Edit, both type checkboxes are read-only.
            Me.client_Client.Enabled = False
            Me.client_Supplier.Enabled = False
        End If

        If e.FormState = FormStates.Search Then
            ' Search mode resets both combos to 0.
            Me.client_country_UniId.SelectedValue = 0
            Me.client_clienttype_UniId.SelectedValue = 0
        End If

        ' Undefined is the browse state reached after save or cancel, so the error marks that Save
        ' may have set are removed here.
        If e.FormState = FormStates.Undefined Then
            Me.ErrorProvider.SetError(Me.c_client_Name, "")
            Me.ErrorProvider.SetError(Me.client_Client, "")
            Me.ErrorProvider.SetError(Me.client_Supplier, "")
            Me.ErrorProvider.SetError(Me.client_Reseller, "")
            Me.ErrorProvider.SetError(Me.client_Organizer, "")
            Me.ErrorProvider.SetError(Me.ClientAvailGrid, "")

            'Kapcsolódó partner nézet szűrésének a levétele
            ClientView.RowFilter = ""
            Me.ParentTableCM.Refresh()

            'Az új mezők betöltése és a kiíróvezetők inicializálása, mielőtt lementődne az előző kijelölt adatai
            SetOfficeCheckBox()
            SetBrokerageZoneBTNState()
            ClearErrorsRecursive(Me, Me.ErrorProvider, False, False)

        End If

        'Travel agents only fields validation.
        If (e.FormState = FormStates.Edit Or e.FormState = FormStates.Undefined) AndAlso (Me.ParentTableCM.Count > 0) Then
            ' The agency panel is enabled only when the current client points to a travel agency
            ' (client_trag_UniId > 0); Count > 0 guards Current on an empty view.
            Me.AgencyTypePanel.Enabled = (Me.ParentTableCM.Current("client_trag_UniId") > 0)
        End If

        ' The checkbox handler is called directly with Nothing arguments on every state change, so
        ' its controls follow the new state even if the checkbox value did not change.
        Me.client_CustomDeadline_CheckedChanged(Me, Nothing)
    End Sub

    Private Sub daldelorClient__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save

        Dim i As Integer
        ' Each row is a switch: its check runs only when both clientreqfield_Value and
        ' clientreqfield_SysActive are true, and the row's position (not its ID) selects the Case,
        ' so rows past index 14 never trigger a check.
        For i = 0 To Me.ClientRequiredFieldDS.istClientRequiredField.Count - 1
            If CBool(Me.ClientRequiredFieldDS.istClientRequiredField.Rows(i)("clientreqfield_Value") And _
                Me.ClientRequiredFieldDS.istClientRequiredField.Rows(i)("clientreqfield_SysActive")) Then
                Select Case i
                    Case 0
                        If Me.c_client_Name.TextLength = 0 Then
                            Me.ErrorProvider.SetError(Me.c_client_Name, "Töltse ki a név mezőt.")
                            e.Cancel = True
                        End If
                    Case 1
                        If Me.c_client_ContactName.TextLength = 0 Then
                            Me.ErrorProvider.SetError(Me.c_client_ContactName, "Adja meg a kapcsolattartó nevét.")
                            e.Cancel = True
                        End If
                    Case 2
                        If Me.c_client_ContactPhone.TextLength = 0 Then
                            Me.ErrorProvider.SetError(Me.c_client_ContactPhone, "Adja meg a kapcsolattartó telefonszámát.")
                            e.Cancel = True
                        End If
                    Case 3
                        ' Either a seat address or an untyped address satisfies this rule; only
                        ' both empty cancels.
                        If Me.ClientAvailGrid.GetAddress(AddressType.Seat).Address = "" And Me.ClientAvailGrid.GetAddress(AddressType.Undefined).Address = "" Then
                            Me.ErrorProvider.SetError(Me.ClientAvailGrid, "Adja meg a telephely címét.")
                            e.Cancel = True
                        End If
                    Case 4
                        If Me.ClientAvailGrid.GetAddress(AddressType.Address).Address = "" Then
                            Me.ErrorProvider.SetError(Me.ClientAvailGrid, "Adja meg a postacímet.")
                            e.Cancel = True
                        End If
                    Case 5
                        If Me.ClientAvailGrid.GetAddress(AddressType.Invoice).Address = "" Then
                            Me.ErrorProvider.SetError(Me.ClientAvailGrid, "Adja meg a számlázási címet.")
                            e.Cancel = True
                        End If
                    Case 6
                        ' A landline or a LAN number satisfies this rule.
                        If Me.ClientAvailGrid.GetPhone(PhoneType.Phone).Number = "" And Me.ClientAvailGrid.GetPhone(PhoneType.LAN).Number = "" Then
                            Me.ErrorProvider.SetError(Me.ClientAvailGrid, "Adja meg a vonalas telefon számát.")
                            e.Cancel = True
                        End If
                    Case 7
                        If Me.ClientAvailGrid.GetPhone(PhoneType.Fax).Number = "" Then
                            Me.ErrorProvider.SetError(Me.ClientAvailGrid, "Adja meg a fax számát.")
                            e.Cancel = True
                        End If
                    Case 8
                        If Me.ClientAvailGrid.GetPhone(PhoneType.MOBIL).Number = "" Then
                            Me.ErrorProvider.SetError(Me.ClientAvailGrid, "Adja meg a mobilszámot.")
                            e.Cancel = True
                        End If
                    Case 9
                        If Me.ClientAvailGrid.GetInternet(InternetType.Email).Address = "" Then
                            Me.ErrorProvider.SetError(Me.ClientAvailGrid, "Adjon meg egy email címet.")
                            e.Cancel = True
                        End If
                    Case 10
                        If Me.ClientAvailGrid.GetInternet(InternetType.Homepage).Address = "" Then
                            Me.ErrorProvider.SetError(Me.ClientAvailGrid, "Adjon meg egy honlap címet.")
                            e.Cancel = True
                        End If
                    Case 11
                        If Me.c_client_Bankname.TextLength = 0 Then
                            Me.ErrorProvider.SetError(Me.c_client_Bankname, "Adja meg a bankszámlaszámot.")
                            e.Cancel = True
                        End If
                    Case 12
                        If Me.c_Client_TAXNumber.TextLength = 0 Then
                            Me.ErrorProvider.SetError(Me.c_Client_TAXNumber, "Adja meg az adószámot.")
                            e.Cancel = True
                        End If
                    Case 13
                        If Me.c_Comment.TextLength = 0 Then
                            Me.ErrorProvider.SetError(Me.c_Comment, "Írjon megjegyzést.")
                            e.Cancel = True
                        End If
                    Case 14
                        If Me.c_client_airline_BSPCode.TextLength = 0 Then
                            Me.ErrorProvider.SetError(Me.c_client_airline_BSPCode, "Adja meg a légitársaság kódját.")
                            e.Cancel = True
                        End If
                End Select
            End If
        Next

        'Szükséges mezőt nem töltöttek ki.
        If Me.c_client_Name.Text.Length = 0 Then
            Me.ErrorProvider.SetError(Me.c_client_Name, GetMessage(21))
            e.Cancel = True
        Else
            Me.ErrorProvider.SetError(Me.c_client_Name, "")
        End If

        ' A record must be a client, a supplier or both.
        If Not Me.client_Client.Checked And Not Me.client_Supplier.Checked Then
            Me.ErrorProvider.SetError(Me.client_Client, GetMessage(22))
            Me.ErrorProvider.SetError(Me.client_Supplier, GetMessage(22))
            e.Cancel = True
        Else
            Me.ErrorProvider.SetError(Me.client_Client, "")
            Me.ErrorProvider.SetError(Me.client_Supplier, "")
        End If

        ' The reseller flag and its three sub-flags must agree: Reseller ticked with none of
        ' Agent, Consignee or Mixed fails, and so does Reseller unticked with, for example, Mixed
        ' ticked.
        If (Me.client_Reseller.Checked And (Not Me.client_ResellerAgent.Checked) And (Not Me.client_ResellerConsignee.Checked) And (Not Me.client_ResellerMixed.Checked)) Or _
        (Not Me.client_Reseller.Checked And (Me.client_ResellerAgent.Checked Or Me.client_ResellerConsignee.Checked Or Me.client_ResellerMixed.Checked)) Then
            Me.ErrorProvider.SetError(Me.client_Reseller, GetMessage(23))
            e.Cancel = True
        Else
            Me.ErrorProvider.SetError(Me.client_Reseller, "")
        End If

        ' Same agreement rule between the organizer flag and its three sub-flags.
        If (Me.client_Organizer.Checked And (Not Me.client_OrganizerAgent.Checked) And (Not Me.client_OrganizerConsignee.Checked) And (Not Me.client_OrganizerMixed.Checked)) Or _
        (Not Me.client_Organizer.Checked And (Me.client_OrganizerAgent.Checked Or Me.client_OrganizerConsignee.Checked Or Me.client_OrganizerMixed.Checked)) Then
            Me.ErrorProvider.SetError(Me.client_Organizer, GetMessage(23))
            e.Cancel = True
        Else
            Me.ErrorProvider.SetError(Me.client_Organizer, "")
        End If

        ' A client linked to a travel agency must be a reseller or an organizer; this branch sets
        ' errors but never clears them.
        If Me.ParentTableCM.Current("client_trag_UniId") > 0 Then
            If Not Me.client_Reseller.Checked And Not Me.client_Organizer.Checked Then
                Me.ErrorProvider.SetError(Me.client_Reseller, GetMessage(184))
                Me.ErrorProvider.SetError(Me.client_Organizer, GetMessage(184))
                e.Cancel = True
            End If
        End If

        ' The IsNothing guard lets a Nothing result from GetAllAddress count as no invoice
        ' address; only two or more cancel.
        If Not Microsoft.VisualBasic.IsNothing(Me.ClientAvailGrid.GetAllAddress(AddressType.Invoice)) Then
            If Me.ClientAvailGrid.GetAllAddress(AddressType.Invoice).Length > 1 Then
                Me.ErrorProvider.SetError(Me.ClientAvailGrid, "Nem lehet egynél több számlázási címet megadni.")
                e.Cancel = True
            End If
        End If
        'client_CompressedName kitöltése
        Me.ParentTableCM.Current("client_CompressedName") = CaltaVik.Globals.NameCompression(Me.c_client_Name.Text)
        Me.ParentTableCM.Current("client_Name") = Me.c_client_Name.Text

        'Duplikáció ellenőrzés és  jelzés az Infó adatsorban
        If (Me.FormState = FormStates.AddNew Or Me.FormState = FormStates.Edit) And Not e.Cancel Then
            Dim DupliationCheckDT As ClientDS.DuplicationCheckDataTable
            Dim DR As DataRow
            Dim ClientDT As DataTable

            DupliationCheckDT = New ClientDS.DuplicationCheckDataTable

            ' Row 0 with ID 0 holds the record being saved, taking its invoice address from
            ' AvailGrid, so the dialog can show it beside the matches.
            DR = DupliationCheckDT.NewRow
            DR("ID") = 0
            DR("Name") = Me.ParentTableCM.Current("client_Name")

            DR("PostCode") = Me.AvailGrid.GetAddress(AddressType.Invoice).PostCode
            DR("City") = Me.AvailGrid.GetAddress(AddressType.Invoice).City
            DR("Address") = Me.AvailGrid.GetAddress(AddressType.Invoice).Address

            DupliationCheckDT.Rows.Add(DR)

            If Me.FormState = FormStates.AddNew Then
                ' A client matches on a substring LIKE of the name or on an exact compressed name,
                ' with quotes doubled; the LEFT JOIN keeps matches that have no invoice address,
                ' and a client with several invoice address rows is listed once per row.
                ClientDT = ExecuteReader( _
                    "SELECT client_UniId, client_Name, avail_PostCode, avail_City, avail_Address FROM istClient" & _
                " LEFT OUTER JOIN objAvail" & _
                " ON avail_ForeignTable = 'istClient' AND avail_ForeignId = client_TechId AND avail_Invoice = 1 AND avail_AvailType = 0" & _
                " WHERE client_SysActive = 1" & _
                " AND (client_Name LIKE '%" & Me.ParentTableCM.Current("client_Name").replace("'", "''") & "%'" & _
                " OR client_CompressedName = '" & Me.ParentTableCM.Current("client_CompressedName").replace("'", "''") & "')", _
                Connection, Nothing, False, Nothing, -1)
            Else
                ' In Edit the record's own TechId is excluded so it does not match itself.
                ClientDT = ExecuteReader( _
                    "SELECT client_UniId, client_Name, avail_PostCode, avail_City, avail_Address FROM istClient" & _
                " LEFT OUTER JOIN objAvail" & _
                " ON avail_ForeignTable = 'istClient' AND avail_ForeignId = client_TechId AND avail_Invoice = 1 AND avail_AvailType = 0" & _
                " WHERE client_SysActive = 1" & _
                " AND (client_Name LIKE '%" & Me.ParentTableCM.Current("client_Name").replace("'", "''") & "%'" & _
                " OR client_CompressedName = '" & Me.ParentTableCM.Current("client_CompressedName").replace("'", "''") & "') AND client_TechId<>" & Me.ParentTableCM.Current("client_TechId").ToString, _
                Connection, Nothing, False, Nothing, -1)
            End If

            If ClientDT.Rows.Count = 0 Then
                Me.Show()
            Else  'Ha van Name-re duplikátum
                ' The form is hidden while the duplicate dialog is modal and shown again
                ' afterwards.
                Me.Hide()

                For i = 0 To ClientDT.Rows.Count - 1

                    DR = DupliationCheckDT.NewRow
                    DR("ID") = ClientDT.Rows(i)("client_UniId")
                    DR("Name") = ClientDT.Rows(i)("client_Name")
                    DR("PostCode") = ClientDT.Rows(i)("avail_PostCode")
                    DR("City") = ClientDT.Rows(i)("avail_City")
                    DR("Address") = ClientDT.Rows(i)("avail_Address")
                    DupliationCheckDT.Rows.Add(DR)

                Next

                Dim DC As New CaltaVik.DuplicationCheckForm(Me, DupliationCheckDT)
                Select Case DC.ShowDialog()
                    ' OK and Cancel both stop the save; any other DialogResult leaves e.Cancel as
                    ' it is, so the save goes on.
                    Case DialogResult.OK, DialogResult.Cancel
                        e.Cancel = True
                End Select

                Me.Show()
            End If
        End If

    End Sub

    Private Sub daldelorClient__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        If MsgBox(GetMessage(1), MsgBoxStyle.DefaultButton2 + _
            MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Törlés") = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

    Private Sub daldelorClient__PasteCheck(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._PasteCheck
        Dim TechId As Integer
        Dim sqlString As String

        ' The check depends on which form the pasted row comes from, matched by the sender's type
        ' name; other senders pass without checks.
        Select Case Sender.GetType.Name
            Case "daldelorTravelAgency"
                ' Rejects a travel agency already linked to another active client; comparing
                ' client_UniId with the current row lets the same client be pasted again.
                If ExecuteScalar("SELECT client_UniId FROM istClient" & _
                        " WHERE client_sysactive=1 AND client_trag_UniId=" & _
                        e.DataRowView.Item("trag_UniId").ToString & _
                        " AND client_UniId<>" & Me.ParentTableCM.Current("client_UniId").ToString, Nothing, False) _
                        IsNot Nothing Then
                    MsgBox(GetMessage(185), MsgBoxStyle.Exclamation, "Hiba")
                    e.Cancel = True
                End If
            Case "daldelorAirline"
                sqlString = "SELECT client_UniId FROM istClient" & _
                        " WHERE client_SysActive=1" & _
                        " AND client_airline_UniId="
                ' CInt turns a Nothing result into 0, so when no client has this airline TechId is
                ' 0 and the paste is accepted.
                TechId = CInt(ExecuteScalar(sqlString & CInt(e.DataRowView.Item("airline_UniId")).ToString, Connection, False))
                ' A match is rejected only when it belongs to a different client, so re-pasting
                ' the airline already linked to this record is allowed.
                If TechId > 0 And TechId <> Me.ParentTableCM.Current("client_UniId") Then
                    MsgBox("A légitársaság már szerepel a partnernyilvántartásban.", MsgBoxStyle.Exclamation, Me.Text)
                    e.Cancel = True
                End If
        End Select
    End Sub

#End Region


End Class
