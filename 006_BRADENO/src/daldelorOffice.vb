' A data-entry form for office records, built on CaltaVik.DataForm. Initialization sets the search
' columns, picks navigation buttons by access right, loads the centre and QUALARA lookup lists and
' binds the parent data source. An office can be filled from a travel agency chosen in a
' paste-mode agency form: PasteCheck rejects an agency already linked to another office, then
' Paste copies the agency's name, codes and contact rows into the current record. Save requires a
' name and a centre, and Delete is refused while active users belong to the office.
Imports CaltaVik
Imports CaltaVik.Globals

Public Class daldelorOffice
    Inherits CaltaVik.DataForm
    Private objPrint As New Drawing.Printing.PrinterSettings

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

#Region " Private Sub SetInputMasks() "

    Private Sub daldelorOffice__InitializeDataForm() Handles Me._InitializeDataForm
        'Keresés inicializálása
        Dim inSearchColumns() As String = {"ID", "Iroda neve"}
        ' Matched by position to the search headers above, and column widths follow the same
        ' order, so a width of 0 keeps the ID column out of view.
        Dim inDatabaseColumns() As String = {"office_UniId", "office_Name"}
        Dim iColumnSizes() As Short = {0, 300}
        InitSearch(inSearchColumns, inDatabaseColumns, iColumnSizes)

        ' Users without access right 38 get the same button set with the second and third flags
        ' turned off.
        If GetAccess(38, Nothing) Then
            SetNaviButtons(True, True, True, False, True, False, True)
        Else
            SetNaviButtons(True, False, False, False, True, False, True)
        End If

        ' Only active centres are listed. The center_trag_UniId column is loaded because
        ' TravelAgencyBTN_Click reads it to build the agency filter.
        AddAssistantView("SELECT center_TechId, center_Name, center_trag_UniId " & _
                            "FROM istCenter WHERE center_SysActive=1 ORDER BY center_Name", _
                         Me.OfficeDS.istCenter, "", -1)
        ' Unlike the centre list, this lookup gets an extra entry labelled with the given text.
        AddAssistantView("SELECT qualara_UniId, qualara_Name FROM istQUALARA ORDER BY qualara_Name", Me.OfficeDS.istQUALARA, "--- Üres ---", 1)

        SetParentDataSource(OfficeSDA, "office_Name", "")
    End Sub
#End Region

    ''' <summary>
    ''' Only pastes coming from daldelorTravelAgency are handled. Contact rows are applied in fetch
    ''' order, so a later matching row overwrites an earlier one.
    ''' </summary>
    Private Sub daldelorOffice__Paste(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Paste
        Select Case Sender.GetType.Name
            Case "daldelorTravelAgency"
                ' These parameters limit the fetch to contact rows that belong to the pasted
                ' agency.
                objAvailDA.SelectCommand.Parameters("@avail_ForeignTable").Value = "istTravelAgency"
                objAvailDA.SelectCommand.Parameters("@avail_ForeignId").Value = e.DataRowView("trag_UniId")
                ' Cleared first, so rows from an earlier paste do not feed into this one.
                Me.OfficeDS.objAvail.Clear()
                objAvailDA.Fill(Me.OfficeDS.objAvail)
                Dim rowAvail As DataRow
                For Each rowAvail In Me.OfficeDS.objAvail.Rows
                    ' Type 0 sets the address only for home rows, and type 2 sets the e-mail only
                    ' for mail rows. Type 1 fills the telephone when the row is marked work,
                    ' otherwise the fax when it is marked fax. A row marked both work and fax only
                    ' sets the telephone.
                    Select Case rowAvail("avail_AvailType")
                        Case 0
                            If rowAvail("avail_Home") Then
                                ParentTableCM.Current.item("office_Postcode") = rowAvail("avail_PostCode")
                                ParentTableCM.Current.item("office_City") = rowAvail("avail_City")
                                ParentTableCM.Current.item("office_Address") = rowAvail("avail_Address")
                            End If

                        Case 2
                            If rowAvail("avail_Mail") Then
                                ParentTableCM.Current.item("office_Email") = rowAvail("avail_Internet")
                            End If

                        Case 1
                            If rowAvail("avail_Work") Then
                                ' Prefix "1" and number "2345678" give "1/2345678".
                                ParentTableCM.Current.item("office_Telephone") = rowAvail("avail_Prefix") + "/" + rowAvail("avail_Number")
                            ElseIf rowAvail("avail_Fax") Then
                                ParentTableCM.Current.item("office_Fax") = rowAvail("avail_Prefix") + "/" + rowAvail("avail_Number")
                            End If

                    End Select
                Next

                ParentTableCM.Current.Item("office_trag_UniId") = e.DataRowView("trag_UniId")
                ParentTableCM.Current.Item("office_Name") = e.DataRowView("trag_Name")
                ParentTableCM.Current.item("office_NUcode") = e.DataRowView("trag_UID")
                ParentTableCM.Current.item("office_PCC") = e.DataRowView("trag_PCC")
                ' Pushes the values written into the current row out to the bound controls.
                ParentTableCM.Refresh()
        End Select
    End Sub

    Private Sub daldelorOffice__PasteCheck(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._PasteCheck
        Dim drowv As DataRowView
        For Each drowv In ParentView
            ' Offices without a linked agency are skipped. The current record's own agency is also
            ' skipped, so pasting that agency again is allowed. For example, if this office links
            ' agency 5 and another office links 7, pasting 7 is cancelled while pasting 5 goes
            ' through.
            If Not IsDBNull(drowv("office_trag_UniId")) Then
                If IsDBNull(ParentTableCM.Current("office_trag_UniId")) OrElse drowv("office_trag_UniId") <> ParentTableCM.Current("office_trag_UniId") Then
                    If e.DataRowView("trag_UniId") = drowv("office_trag_UniId") Then
                        MsgBox(GetMessage(370), 48, "Hiba")
                        e.Cancel = True
                        Return
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub daldelorOffice__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        Select Case e.FormState
            Case Enums.FormStates.prActive
                ' The agency button is only enabled while adding or modifying.
                TravelAgencyBTN.Enabled = False
                ClearErrors()
            Case Enums.FormStates.prAddNew
                c_office_Name.Focus()
        End Select
    End Sub
    Private Sub daldelorOffice__AddNew() Handles Me._AddNew
        TravelAgencyBTN.Enabled = True
        ' The centre box is closed: a new office belongs to the centre of the office the program runs in.
        ParentTableCM.Current.Item("office_center_TechId") = daldelorMain.CenterTechID
        ParentTableCM.Refresh()
        c_office_PostCode.Focus()
    End Sub

    Private Sub daldelorOffice__Modify() Handles Me._Modify
        TravelAgencyBTN.Enabled = True
    End Sub

    ''' <summary>
    ''' Only active users are counted. If the count throws, the error is logged and the delete is
    ''' cancelled.
    ''' </summary>
    Private Sub daldelorOffice__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        Try
            Dim strSQL As String = "SELECT COUNT(*) FROM istUser " & _
                "WHERE user_SysActive=1 AND user_office_TechId=" & ParentTableCM.Current.Item("office_TechId").ToString()

            ' The office_TechId of the current row is concatenated into the query text.
            Dim nCount As Integer = ExecuteScalar(strSQL, Connection, False)
            If nCount > 0 Then
                ' %N in the message is replaced by the count, so three active users show as "3".
                MsgBox(GetMessage(99).Replace("%N", nCount.ToString), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Az iroda nem üres!")
                e.Cancel = True
            Else
                ' With no active users, the delete goes ahead behind this confirmation text.
                e.ConfirmMessage = GetMessage(98)
            End If
        Catch ex As Exception
            Globals.Log(ex)
            e.Cancel = True
        End Try
    End Sub


    Private Sub daldelorOffice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearErrors()
    End Sub

#End Region

    Private Sub TravelAgencyBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TravelAgencyBTN.Click
        ' Lists active agencies that are either the centre's agency or have it as their
        ' trag_trag_UniId. The centre agency comes from the first istCenter row, and that list is
        ' ordered by name.
        Dim strWhere As String = "trag_Active=1 AND (trag_UniId=" & OfficeDS.istCenter.Rows(0)("center_trag_UniId") & _
            " OR trag_trag_UniId=" & OfficeDS.istCenter.Rows(0)("center_trag_UniId") & ")"
        Dim f As New Finance.daldelorTravelAgency(strWhere, Enums.FormTypes.prPaste)
        ' The pick made in the agency form is expected back through PasteCheck and then Paste,
        ' which matches the sender by its type name.
        Me.MdiParent.FormBirth(f, Me)
    End Sub

    Private Sub c_office_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_office_Name.Validated
        ' The error set by Save is removed only once a name has been typed.
        If c_office_Name.Text.Length > 0 Then ErrorProvider.SetError(c_office_Name, "")
    End Sub

    Private Sub n_office_center_TechId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_office_center_TechId.Validated
        ' Zero means no centre is selected, so the error stays until a positive value is chosen.
        If n_office_center_TechId.SelectedValue > 0 Then ErrorProvider.SetError(n_office_center_TechId, "")
    End Sub

    Private Sub ClearErrors()
        ErrorProvider.SetError(c_office_Name, "")
        ErrorProvider.SetError(n_office_center_TechId, "")
    End Sub

    Private Sub daldelorOffice_oSave(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        ' Both checks run before leaving, so a missing name and a missing centre can be flagged
        ' together.
        If c_office_Name.Text.Length = 0 Then
            ErrorProvider.SetError(c_office_Name, GetMessage(70))
            e.Cancel = True
        End If

        If n_office_center_TechId.SelectedValue = 0 Then
            ErrorProvider.SetError(n_office_center_TechId, GetMessage(71))
            e.Cancel = True
        End If

        If e.Cancel Then Exit Sub

    End Sub


End Class
