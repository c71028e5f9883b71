' Handles the events of the client form. Rows picked in travel agency, passenger or airline forms
' are pasted into the current client record. The Organizer and Reseller sub-type checkboxes are
' kept consistent with their parent flags and with the Client/Supplier flags, and validation
' errors are cleared once a group is consistent. Most handlers write both into
' ParentTableCM.Current and into the checkboxes, then call ParentTableCM.Refresh so the bound
' controls show the row. Picker forms are opened through MdiParent.FormBirth with this form as
' owner. _ClientCodeIsNumber is read once at Load and later decides whether the name validation
' derives a booking code.
Imports CaltaVik.DataForm.RelationTools
Imports CaltaVik.DataForm.SQLTools
Imports C1.Win.C1Command

Partial Public Class daldelorClient
    Inherits CaltaVik.DataForm

#Region "Private Members"
#End Region

#Region "Controls"
#End Region

#Region "Event Handlers"
    Private Sub daldelorClient__Paste(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Paste
        ' The branch is chosen by the sender's class name as a string, so renaming
        ' daldelorTravelAgency, daldelorPassenger or daldelorAirline silently stops their paste. Any other sender
        ' only reaches the name validation at the end.
        Select Case Sender.GetType.Name
            Case "daldelorTravelAgency"
                ' Every branch first resets the record through Delete_Command_Click, so the agency
                ' link, flags and availability rows of an earlier paste don't survive; the writes
                ' below then overwrite the defaults it left.
                Delete_Command_Click(Me, Nothing)
                Me.ParentTableCM.Current("client_trag_UniId") = e.DataRowView("trag_UniId")
                Me.ParentTableCM.Current("client_Name") = e.DataRowView("trag_Name")
                Me.ParentTableCM.Current("client_country_UniId") = e.DataRowView("trag_country_UniId")
                Me.ParentTableCM.Current("client_Organizer") = e.DataRowView("trag_Organizer")
                Me.ParentTableCM.Current("client_Reseller") = e.DataRowView("trag_Reseller")
                ' Written to the column named trag_UID in the client row, not to a client_
                ' prefixed column.
                Me.ParentTableCM.Current("trag_UID") = e.DataRowView("trag_UID")
                Me.ParentTableCM.Current("client_PCC") = e.DataRowView("trag_PCC")
                ' Delete_Command_Click just unchecked OfficeCHB, so this must come after it.
                OfficeCHB.Checked = True
                ' The availability grid was emptied by DeleteData in Delete_Command_Click, so
                ' after the merge it holds only the pasted agency's rows.
                AvailGrid.MergeWith(e.Avail)
                ' Refresh comes before SetTravelAgencyFields so the controls already show the
                ' copied values when the fields are set up.
                ParentTableCM.Refresh()
                SetTravelAgencyFields()
                ' Delete_Command_Click disabled this panel; only an agency paste turns it back on,
                ' so passenger and airline pastes leave it disabled.
                AgencyTypePanel.Enabled = True

            Case "daldelorPassenger"
                Delete_Command_Click(Me, Nothing)
                Me.ParentTableCM.Current("client_Name") = e.DataRowView("pass_Name")
                ' The country is fixed at 1, the same value Delete_Command_Click already wrote.
                Me.ParentTableCM.Current("client_country_UniId") = 1
                AvailGrid.MergeWith(e.Avail)
                ParentTableCM.Refresh()

            ' Only the name and airline id are copied and nothing is merged, so after the reset
            ' the availability grid stays empty.
            Case "daldelorAirline"
                Delete_Command_Click(Me, Nothing)
                Me.ParentTableCM.Current("client_Name") = e.DataRowView("airline_Name")
                Me.ParentTableCM.Current("client_airline_UniId") = e.DataRowView("airline_UniId")
                ParentTableCM.Refresh()

        End Select
        ' Runs after every branch and for unmatched senders too, so a pasted name can produce a
        ' booking code at once (see c_client_Name_Validated).
        Call c_client_Name_Validated(Me, Nothing)
    End Sub

    ''' <summary>
    ''' Re-syncs the office checkbox, the brokerage zone button and the delivered state to whichever
    ''' row just became current.
    ''' </summary>
    Private Sub daldelorClient__PositonChanged() Handles Me._PositonChanged
        SetOfficeCheckBox()
        SetBrokerageZoneBTNState()
        CheckClientDelivered()
    End Sub

    Private Sub daldelorClient__Copy(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Copy
        ' Copying is refused while the current client is active; setting e.Cancel stops the copy
        ' after the message.
        If CBool(Me.ParentTableCM.Current("client_Active")) Then
            MsgBox(CaltaVik.Globals.GetMessage(278), MsgBoxStyle.Exclamation, "Hiba")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Fills client_KeepBookingClientCode from the name only in insert or update state, with a
    ''' non-empty name, non-numeric client codes and an empty stored code, so an existing code is
    ''' never overwritten.
    ''' </summary>
    Private Sub c_client_Name_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_client_Name.Validated
        If (Me.FormState = CaltaVik.Enums.FormStates.fsInsert Or Me.FormState = CaltaVik.Enums.FormStates.fsUpdate) AndAlso Me.c_client_Name.Text.Length > 0 Then
            Me.ErrorProvider.SetError(Me.c_client_Name, "")
            ' And does not short-circuit, so the stored code column is read even when client codes
            ' are numeric.
            If Not Me._ClientCodeIsNumber And Me.ParentTableCM.Current("client_KeepBookingClientCode").length = 0 Then
                ' Takes the first 12 characters, upper-cased: "Alpha Travel Services" (21 chars)
                ' gives "ALPHA TRAVEL", while "Acme" (4 chars) gives "ACME". IIf evaluates both
                ' branches, which is harmless here because both are plain lengths.
                Me.ParentTableCM.Current("client_KeepBookingClientCode") = Me.c_client_Name.Text.ToUpper.Substring(0, IIf(Me.c_client_Name.Text.Length < 12, Me.c_client_Name.Text.Length, 12))
                Me.ParentTableCM.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Client and Supplier form one rule: at least one must be checked. Either handler clears the
    ''' error on both boxes; neither handler ever sets an error.
    ''' </summary>
    Private Sub client_Client_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_Client.Validated
        If Me.client_Client.Checked Or Me.client_Supplier.Checked Then
            Me.ErrorProvider.SetError(Me.client_Client, "")
            Me.ErrorProvider.SetError(Me.client_Supplier, "")
        End If
    End Sub

    ''' <summary>
    ''' Same rule and body as client_Client_Validated, so both must change together.
    ''' </summary>
    Private Sub client_Supplier_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_Supplier.Validated
        If Me.client_Client.Checked Or Me.client_Supplier.Checked Then
            Me.ErrorProvider.SetError(Me.client_Client, "")
            Me.ErrorProvider.SetError(Me.client_Supplier, "")
        End If
    End Sub

    ''' <summary>
    ''' The Reseller group is consistent when Reseller is checked with at least one sub-type, or
    ''' when none of the four is checked. For example, Reseller alone checked keeps its error. The
    ''' four Reseller handlers share this condition and should be kept identical.
    ''' </summary>
    Private Sub client_Reseller_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_Reseller.Validated
        If (Me.client_Reseller.Checked And (Me.client_ResellerAgent.Checked Or Me.client_ResellerConsignee.Checked Or Me.client_ResellerMixed.Checked)) Or (Not Me.client_Reseller.Checked And Not Me.client_ResellerAgent.Checked And Not Me.client_ResellerConsignee.Checked And Not Me.client_ResellerMixed.Checked) Then
            Me.ErrorProvider.SetError(Me.client_Reseller, "")
        End If
    End Sub

    ''' <summary>
    ''' Same Reseller group condition as client_Reseller_Validated; the error always sits on
    ''' client_Reseller, whichever box lost focus.
    ''' </summary>
    Private Sub client_ResellerAgent_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_ResellerAgent.Validated
        If (Me.client_Reseller.Checked And (Me.client_ResellerAgent.Checked Or Me.client_ResellerConsignee.Checked Or Me.client_ResellerMixed.Checked)) Or (Not Me.client_Reseller.Checked And Not Me.client_ResellerAgent.Checked And Not Me.client_ResellerConsignee.Checked And Not Me.client_ResellerMixed.Checked) Then
            Me.ErrorProvider.SetError(Me.client_Reseller, "")
        End If
    End Sub

    Private Sub client_ResellerMixed_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_ResellerMixed.Validated
        If (Me.client_Reseller.Checked And (Me.client_ResellerAgent.Checked Or Me.client_ResellerConsignee.Checked Or Me.client_ResellerMixed.Checked)) Or (Not Me.client_Reseller.Checked And Not Me.client_ResellerAgent.Checked And Not Me.client_ResellerConsignee.Checked And Not Me.client_ResellerMixed.Checked) Then
            Me.ErrorProvider.SetError(Me.client_Reseller, "")
        End If
    End Sub

    Private Sub client_ResellerConsignee_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_ResellerConsignee.Validated
        If (Me.client_Reseller.Checked And (Me.client_ResellerAgent.Checked Or Me.client_ResellerConsignee.Checked Or Me.client_ResellerMixed.Checked)) Or (Not Me.client_Reseller.Checked And Not Me.client_ResellerAgent.Checked And Not Me.client_ResellerConsignee.Checked And Not Me.client_ResellerMixed.Checked) Then
            Me.ErrorProvider.SetError(Me.client_Reseller, "")
        End If
    End Sub

    ''' <summary>
    ''' Organizer counterpart of the Reseller rule: Organizer checked with a sub-type, or all four
    ''' unchecked, clears the error on client_Organizer. The four Organizer handlers share this
    ''' condition.
    ''' </summary>
    Private Sub client_Organizer_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_Organizer.Validated
        If (Me.client_Organizer.Checked And (Me.client_OrganizerAgent.Checked Or Me.client_OrganizerConsignee.Checked Or Me.client_OrganizerMixed.Checked)) Or (Not Me.client_Organizer.Checked And Not Me.client_OrganizerAgent.Checked And Not Me.client_OrganizerConsignee.Checked And Not Me.client_OrganizerMixed.Checked) Then
            Me.ErrorProvider.SetError(Me.client_Organizer, "")
        End If
    End Sub

    Private Sub client_OrganizerAgent_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_OrganizerAgent.Validated
        If (Me.client_Organizer.Checked And (Me.client_OrganizerAgent.Checked Or Me.client_OrganizerConsignee.Checked Or Me.client_OrganizerMixed.Checked)) Or (Not Me.client_Organizer.Checked And Not Me.client_OrganizerAgent.Checked And Not Me.client_OrganizerConsignee.Checked And Not Me.client_OrganizerMixed.Checked) Then
            Me.ErrorProvider.SetError(Me.client_Organizer, "")
        End If
    End Sub

    Private Sub client_OrganizerMixed_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_OrganizerMixed.Validated
        If (Me.client_Organizer.Checked And (Me.client_OrganizerAgent.Checked Or Me.client_OrganizerConsignee.Checked Or Me.client_OrganizerMixed.Checked)) Or (Not Me.client_Organizer.Checked And Not Me.client_OrganizerAgent.Checked And Not Me.client_OrganizerConsignee.Checked And Not Me.client_OrganizerMixed.Checked) Then
            Me.ErrorProvider.SetError(Me.client_Organizer, "")
        End If
    End Sub

    Private Sub client_OrganizerConsignee_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_OrganizerConsignee.Validated
        If (Me.client_Organizer.Checked And (Me.client_OrganizerAgent.Checked Or Me.client_OrganizerConsignee.Checked Or Me.client_OrganizerMixed.Checked)) Or (Not Me.client_Organizer.Checked And Not Me.client_OrganizerAgent.Checked And Not Me.client_OrganizerConsignee.Checked And Not Me.client_OrganizerMixed.Checked) Then
            Me.ErrorProvider.SetError(Me.client_Organizer, "")
        End If
    End Sub

    ''' <summary>
    ''' Checking a Reseller sub-type forces the parent on, the other two sub-types off and Client
    ''' on; unchecking it changes nothing. The checkbox writes raise the siblings' CheckedChanged
    ''' handlers, but those act only on becoming checked, so the unchecking does not cascade.
    ''' Setting client_Client raises its handler, which updates the booking code box.
    ''' </summary>
    Private Sub client_ResellerAgent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_ResellerAgent.CheckedChanged
        If (Me.FormState = CaltaVik.Enums.FormStates.fsInsert Or Me.FormState = CaltaVik.Enums.FormStates.fsUpdate) AndAlso Me.client_ResellerAgent.Checked Then
            Me.ParentTableCM.Current("client_Reseller") = True
            Me.ParentTableCM.Current("client_ResellerConsignee") = False
            Me.ParentTableCM.Current("client_ResellerMixed") = False
            Me.ParentTableCM.Current("client_Client") = True
            Me.client_Reseller.Checked = True
            Me.client_ResellerConsignee.Checked = False
            Me.client_ResellerMixed.Checked = False
            Me.client_Client.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Mixed reseller sets Client, like Agent; only Consignee sets Supplier instead.
    ''' </summary>
    Private Sub client_ResellerMixed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_ResellerMixed.CheckedChanged
        If (Me.FormState = CaltaVik.Enums.FormStates.fsInsert Or Me.FormState = CaltaVik.Enums.FormStates.fsUpdate) AndAlso Me.client_ResellerMixed.Checked Then
            Me.ParentTableCM.Current("client_Reseller") = True
            Me.ParentTableCM.Current("client_ResellerConsignee") = False
            Me.ParentTableCM.Current("client_ResellerAgent") = False
            Me.ParentTableCM.Current("client_Client") = True
            Me.client_Reseller.Checked = True
            Me.client_ResellerConsignee.Checked = False
            Me.client_ResellerAgent.Checked = False
            Me.client_Client.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Consignee is the Reseller sub-type that forces Supplier rather than Client on.
    ''' </summary>
    Private Sub client_ResellerConsignee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_ResellerConsignee.CheckedChanged
        If (Me.FormState = CaltaVik.Enums.FormStates.fsInsert Or Me.FormState = CaltaVik.Enums.FormStates.fsUpdate) AndAlso Me.client_ResellerConsignee.Checked Then
            Me.ParentTableCM.Current("client_Reseller") = True
            Me.ParentTableCM.Current("client_ResellerAgent") = False
            Me.ParentTableCM.Current("client_ResellerMixed") = False
            Me.ParentTableCM.Current("client_Supplier") = True
            Me.client_Reseller.Checked = True
            Me.client_ResellerMixed.Checked = False
            Me.client_ResellerAgent.Checked = False
            Me.client_Supplier.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Organizer agent forces both Client and Supplier on. The other two Organizer sub-types force
    ''' only Supplier.
    ''' </summary>
    Private Sub client_OrganizerAgent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_OrganizerAgent.CheckedChanged
        If (Me.FormState = CaltaVik.Enums.FormStates.fsInsert Or Me.FormState = CaltaVik.Enums.FormStates.fsUpdate) AndAlso Me.client_OrganizerAgent.Checked Then
            Me.ParentTableCM.Current("client_Organizer") = True
            Me.ParentTableCM.Current("client_OrganizerConsignee") = False
            Me.ParentTableCM.Current("client_OrganizerMixed") = False
            Me.ParentTableCM.Current("client_Client") = True
            Me.ParentTableCM.Current("client_Supplier") = True
            Me.client_Organizer.Checked = True
            Me.client_OrganizerConsignee.Checked = False
            Me.client_OrganizerMixed.Checked = False
            Me.client_Client.Checked = True
            Me.client_Supplier.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Forces Supplier only; an already checked Client is left as it is.
    ''' </summary>
    Private Sub client_OrganizerConsignee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_OrganizerConsignee.CheckedChanged
        If (Me.FormState = CaltaVik.Enums.FormStates.fsInsert Or Me.FormState = CaltaVik.Enums.FormStates.fsUpdate) AndAlso Me.client_OrganizerConsignee.Checked Then
            Me.ParentTableCM.Current("client_Organizer") = True
            Me.ParentTableCM.Current("client_OrganizerAgent") = False
            Me.ParentTableCM.Current("client_OrganizerMixed") = False
            Me.ParentTableCM.Current("client_Supplier") = True
            Me.client_Organizer.Checked = True
            Me.client_OrganizerAgent.Checked = False
            Me.client_OrganizerMixed.Checked = False
            Me.client_Supplier.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Unlike the Reseller mixed handler, this one sets Supplier rather than Client.
    ''' </summary>
    Private Sub client_OrganizerMixed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_OrganizerMixed.CheckedChanged
        If (Me.FormState = CaltaVik.Enums.FormStates.fsInsert Or Me.FormState = CaltaVik.Enums.FormStates.fsUpdate) AndAlso Me.client_OrganizerMixed.Checked Then
            Me.ParentTableCM.Current("client_Organizer") = True
            Me.ParentTableCM.Current("client_OrganizerAgent") = False
            Me.ParentTableCM.Current("client_OrganizerConsignee") = False
            Me.ParentTableCM.Current("client_Supplier") = True
            Me.client_Organizer.Checked = True
            Me.client_OrganizerAgent.Checked = False
            Me.client_OrganizerConsignee.Checked = False
            Me.client_Supplier.Checked = True
        End If
    End Sub

    Private Sub daldelorClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The center id is appended to the SQL text and the scalar result goes through CBool. The
        ' flag is read only here, so the later name validation sees the value loaded with the
        ' form.
        Me._ClientCodeIsNumber = CBool(CaltaVik.Globals.ExecuteScalar("SELECT center_ClientCodeIsNumber FROM istCenter WHERE center_sysactive=1 AND center_TechId=" & Me.MdiParent.CenterTechID.ToString, Me.Connection, False))
        SetBrokerageZoneBTNState()
        ' Guards CheckClientDelivered against an empty list; the position-changed handler calls it
        ' without this check.
        If Me.ParentTableCM.Count > 0 Then CheckClientDelivered()
    End Sub

    ''' <summary>
    ''' Client and Supplier both feed SetBookingCodeTextBoxEnabled; outside insert and update the
    ''' box state is left alone.
    ''' </summary>
    Private Sub client_Client_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_Client.CheckedChanged
        If Me.FormState = CaltaVik.Enums.FormStates.fsInsert Or Me.FormState = CaltaVik.Enums.FormStates.fsUpdate Then
            SetBookingCodeTextBoxEnabled()
        End If
    End Sub

    Private Sub client_Supplier_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_Supplier.CheckedChanged
        If Me.FormState = CaltaVik.Enums.FormStates.fsInsert Or Me.FormState = CaltaVik.Enums.FormStates.fsUpdate Then
            SetBookingCodeTextBoxEnabled()
        End If
    End Sub

    Private Sub TravelAgencyBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TravelAgencyBTN.Click
        ' Drops the agency menu 18 pixels below the button's top-left corner.
        Me.TravelAgencyMenu.ShowContextMenu(Me.TravelAgencyBTN, New System.Drawing.Point(0, 18))
    End Sub

    Private Sub InsertOrganizer_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InsertOrganizer_Command.Click
        ' Only active organizer agencies are listed. The row chosen there returns through
        ' daldelorClient__Paste.
        Dim F As New daldelorTravelAgency("trag_Active=1 AND trag_Organizer=1", CaltaVik.Enums.FormTypes.ftForeground)
        Me.MdiParent.FormBirth(F, Me)
    End Sub
    Private Sub InsertReseller_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InsertReseller_Command.Click
        ' Same flow as the organizer command, filtered to active reseller agencies.
        Dim F As New daldelorTravelAgency("trag_Active=1 AND trag_Reseller=1", CaltaVik.Enums.FormTypes.ftForeground)
        Me.MdiParent.FormBirth(F, Me)
    End Sub

    Private Sub InsertInland_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InsertInland_Command.Click
        ' Lists active agencies whose country id is 1, the default country written by
        ' Delete_Command_Click.
        Dim F As New daldelorTravelAgency("trag_Active=1 AND trag_Country_UniId=1", CaltaVik.Enums.FormTypes.ftForeground)
        Me.MdiParent.FormBirth(F, Me)
    End Sub

    Private Sub InsertForeign_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InsertForeign_Command.Click
        ' Complement of the previous filter: active agencies with any country id other than 1.
        Dim F As New daldelorTravelAgency("trag_Active=1 AND trag_Country_UniId<>1", CaltaVik.Enums.FormTypes.ftForeground)
        Me.MdiParent.FormBirth(F, Me)
    End Sub

    ''' <summary>
    ''' Clears the agency link, name, country (back to 1) and all eight Organizer and Reseller
    ''' flags. It leaves client_Client, client_Supplier, client_airline_UniId, trag_UID and
    ''' client_PCC untouched. daldelorClient__Paste calls it with a Nothing event argument, and it
    ''' does not use that argument.
    ''' </summary>
    Private Sub Delete_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Delete_Command.Click
        ' Empties the availability grid so a following paste can merge fresh rows into it.
        Me.AvailGrid.DeleteData()
        Me.ParentTableCM.Current("client_trag_UniId") = 0
        Me.ParentTableCM.Current("client_Name") = ""
        Me.ParentTableCM.Current("client_country_UniId") = 1
        Me.ParentTableCM.Current("client_Organizer") = 0
        Me.ParentTableCM.Current("client_OrganizerAgent") = 0
        Me.ParentTableCM.Current("client_OrganizerMixed") = 0
        Me.ParentTableCM.Current("client_OrganizerConsignee") = 0
        Me.ParentTableCM.Current("client_Reseller") = 0
        Me.ParentTableCM.Current("client_ResellerAgent") = 0
        Me.ParentTableCM.Current("client_ResellerConsignee") = 0
        Me.ParentTableCM.Current("client_ResellerMixed") = 0
        ' Refresh runs before SetTravelAgencyFields and SetOfficeCheckBox, so both see the cleared
        ' row.
        Me.ParentTableCM.Refresh()
        SetTravelAgencyFields()
        Me.c_client_Name.Focus()
        SetOfficeCheckBox()
        ' The type panel stays disabled until an agency is pasted again.
        Me.AgencyTypePanel.Enabled = False
        Me.OfficeCHB.Checked = False
    End Sub

    Private Sub Passenger_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Passenger_Command.Click
        ' The passenger picker gets 0 as its first argument; the passenger chosen there comes back
        ' through daldelorClient__Paste.
        Dim F As New daldelorPassenger(0, CaltaVik.Enums.FormTypes.ftForeground)
        Me.MdiParent.FormBirth(F, Me)
    End Sub


#End Region

End Class
