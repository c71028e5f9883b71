' Supports an insurance policy data-entry form, reading the current policy row through
' ParentTableCM. It looks up the original policy behind a lengthened policy and runs a three-step
' edit cycle for the sheet number field. It also appends insured-person details to report
' parameters, toggles client and company-specific fields, and reloads the additions offered for
' the current product and date. The sheet-number cycle depends on SheetEdit holding the next
' action: Outdoor opens editing, Accept saves and Cancel discards. The key handler sets SheetEdit
' before calling the click handler.
Imports CaltaVik.CommonClass
Imports CaltaVik.Constants
Imports CaltaVik.Enums
Imports Finance.CommonClass
Imports Finance.Constants
Imports Finance.Enums
Imports C1.Win.C1Input
Imports System.Data.SqlClient

Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm

#Region "Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Resets lengthen_uniid and lengthen_price to 0, then, if the current policy carries a
    ''' lengthen number, finds the policy of the same product flagged ins_Lengthen=1 with that
    ''' number and stores its id and price. It returns True on every path; when no match exists it
    ''' shows a warning and both values stay 0.
    ''' </summary>
    Private Function UpdateLengthenData() As Boolean
        Dim insprod_uniid As Integer
        Dim insnumber As String
        Dim dtb As DataTable
        Dim cmd As String

        lengthen_uniid = 0
        lengthen_price = 0
        If (Me.ParentTableCM.Count > 0) Then
            insnumber = Me.ParentTableCM.Current("ins_LengthenNumber")
            insprod_uniid = Me.ParentTableCM.Current("ins_insprod_UniId")
            If (insnumber.Length > 0) Then
                ' Single quotes in the number are doubled so it stays inside the SQL string
                ' literal; the product id is an Integer and is appended directly.
                cmd = "SELECT ins_UniId, ins_Price FROM istInsurancePolicy " & _
                        "WHERE ins_insprod_UniId=" & insprod_uniid.ToString & " " & _
                        "AND ins_Lengthen=1 AND ins_Number='" & insnumber.Replace("'", "''") & "'"
                dtb = CaltaVik.Globals.ExecuteReader(cmd, Nothing, Nothing, False, Nothing, -1)
                If (dtb.Rows.Count > 0) Then
                    ' If several policies match, only the first returned row is used.
                    lengthen_uniid = dtb.Rows(0)("ins_UniId")
                    lengthen_price = dtb.Rows(0)("ins_Price")
                Else
                    MsgBox("Nem található a hosszabító kötvénynek megfelelő eredeti kötvény.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Adatbázis hiba")
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Acts on SheetEdit. Outdoor enables the field, relabels the button "OK", disables the other
    ''' command buttons and sets Accept, so the next click saves. Accept and Cancel both restore the
    ''' buttons and return to Outdoor.
    ''' </summary>
    Private Sub SetSheetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetSheetButton.Click
        Select Case SheetEdit
            Case CommandEditTypes.Accept
                ' The pending binding edit must be committed first, otherwise the typed sheet
                ' number is not yet in the DataTable row and the adapter Update would not send it.
                Me.ParentTableCM.EndCurrentEdit()
                Me.InsurancePolicyDA.Update(Me.InsurancePolicyDS1.isvInsurancePolicy)

                Me.RevertAllCommandButtons()
                Me.SetSheetButton.Text = CaltaVik.Globals.GetMessage(438)
                Me.FormState = CaltaVik.Enums.FormStates.StateUndefined
                Me.ins_SheetNumber.Enabled = False
                Me.SheetEdit = CommandEditTypes.Outdoor

            Case CommandEditTypes.Cancel
                Me.RevertAllCommandButtons()
                Me.SetSheetButton.Text = CaltaVik.Globals.GetMessage(438)
                Me.FormState = CaltaVik.Enums.FormStates.StateUndefined
                Me.ins_SheetNumber.Enabled = False
                Me.SheetEdit = CommandEditTypes.Outdoor
                ' Cancelling empties the sheet number rather than restoring the value it had
                ' before editing.
                Me.ParentTableCM.Current("ins_SheetNumber") = ""
                Me.ParentTableCM.Refresh()

            Case CommandEditTypes.Outdoor
                Me.SetSheetButton.Text = "OK"
                Me.FormState = CaltaVik.Enums.FormStates.StateEdit
                Me.SheetEdit = CommandEditTypes.Accept
                Me.ins_SheetNumber.Enabled = True
                Me.ins_SheetNumber.Focus()
                Me.DisableAllCommandButtons(True, False, False, False, False)

        End Select
    End Sub

    ''' <summary>
    ''' ESC (27) sets Cancel and ENTER (13) sets Accept, then reuses the button handler, so keyboard
    ''' and button go through the same steps.
    ''' </summary>
    Private Sub ins_SheetNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ins_SheetNumber.KeyPress
        Select Case Asc(e.KeyChar)
            Case 27 ' ESC
                Me.SheetEdit = CommandEditTypes.Cancel
                Me.SetSheetButton_Click(Me, Nothing)

            Case 13 ' ENTER
                Me.SheetEdit = CommandEditTypes.Accept
                Me.SetSheetButton_Click(Me, Nothing)

        End Select
    End Sub

    ''' <summary>
    ''' For each insured detail row, it appends the name to element 1 and the birth date to element
    ''' 2, each padded left-aligned with spaces to 20 characters, so the entries line up in columns;
    ''' the array needs at least three elements. For example, "Kis Anna" becomes "Kis Anna " and is
    ''' then padded to 20 characters. Nothing is appended for the REPJEGY_BIZTOSITAS_UNIID product.
    ''' </summary>
    Private Sub CopyInsuranceDetailToReportParameters(ByVal parameterValues() As String)
        Dim dtrow As DataRow
        Dim index As Integer

        If Me.ParentTableCM.Current("ins_insprod_UniId") <> REPJEGY_BIZTOSITAS_UNIID Then
            For Each dtrow In Me.InsurancePolicyDS1.istInsuranceDetail
                index = 1
                parameterValues(index) = parameterValues(index) _
                                            & CaltaVik.Globals.FillRemainders(dtrow("insdet_Name") & " ", 20, _
                                                                            CaltaVik.Enums.AlignmentType.Left, _
                                                                            " "c, True)
                index = 2
                parameterValues(index) = parameterValues(index) _
                                            & CaltaVik.Globals.FillRemainders(dtrow("insdet_DateOfBirth").ToShortDateString & " ", 20, _
                                                                            CaltaVik.Enums.AlignmentType.Left, _
                                                                            " "c, True)
            Next dtrow
        End If
    End Sub

    ''' <summary>
    ''' Only the Atlasz company is handled: the geo label and checkbox are hidden and the geo dates
    ''' disabled. For other companies nothing changes, and nothing here re-enables these controls.
    ''' </summary>
    Private Sub SetCompanySpecificFields(ByVal editmode As Boolean)
        Select Case Me.insco_TechId
            Case CaltaVik.Enums.Insurance.Company.Atlasz
                Me.GeoLabel.Visible = False
                Me.GeoCB.Visible = False
                Me.ins_GeoDateFrom.Enabled = False
                Me.ins_GeoDateTo.Enabled = False

        End Select
    End Sub

    Private Sub SetClientFields()
        ' Client fields are editable only when both ins_client_TechId and ins_pass_TechId are 0.
        ' If either link is set, every one of the five fields is disabled.
        Me.c_ins_ClientName.Enabled = Me.ParentTableCM.Current("ins_client_TechId") = 0 And Me.ParentTableCM.Current("ins_pass_TechId") = 0
        Me.ins_ClientPostCode.Enabled = Me.ParentTableCM.Current("ins_client_TechId") = 0 And Me.ParentTableCM.Current("ins_pass_TechId") = 0
        Me.ins_ClientCity.Enabled = Me.ParentTableCM.Current("ins_client_TechId") = 0 And Me.ParentTableCM.Current("ins_pass_TechId") = 0
        Me.ins_ClientAddress.Enabled = Me.ParentTableCM.Current("ins_client_TechId") = 0 And Me.ParentTableCM.Current("ins_pass_TechId") = 0
        Me.ins_ClientCountry_UniId.Enabled = Me.ParentTableCM.Current("ins_client_TechId") = 0 And Me.ParentTableCM.Current("ins_pass_TechId") = 0
    End Sub

    ''' <summary>
    ''' In the add state, it first deletes the detail rows of every currently loaded addition. It
    ''' then empties the addition table and, if a current policy exists, reloads the active
    ''' additions for this company and product.
    ''' </summary>
    Private Sub ReloadAdditions()
        Dim whereClause As String
        Dim cmdSelect As String
        Dim dtr, addDetRow As DataRow, addDetRows() As DataRow
        Dim dtrv As DataRowView

        If (Me.FormState = CaltaVik.Enums.FormStates.StateAdd) Then
            ' This must run before Rows.Clear, because the detail rows are found through the
            ' addition ids still held in the table.
            For Each dtr In Me.InsurancePolicyDS1.istInsuranceAddition.Rows
                ' kitorli minden korabban beallitott adatot:
                addDetRows = Me.InsurancePolicyDS1.istInsuranceAdditionDetail.Select("insadddet_insadd_UniId=" + dtr("insadd_UniId").ToString)
                For Each addDetRow In addDetRows
                    addDetRow.Delete()
                Next addDetRow
            Next dtr
        End If

        ' kiuritjuk a torzset!
        Me.InsurancePolicyDS1.istInsuranceAddition.Rows.Clear()
        If Me.ParentTableCM.Count > 0 Then
            ' An addition qualifies if its date filter is off, or if ins_Date falls inside its
            ' range, where a NULL bound is open. For example, DateFrom NULL with DateTo earlier
            ' than ins_Date is excluded.
            whereClause = "(insadd_DateFilter=0 OR " & _
                                  "((insadd_DateFrom IS NULL OR insadd_DateFrom<=" & CaltaVik.Globals.Date2SqlStr(Me.ParentTableCM.Current("ins_Date")) & ") AND " & _
                                   "(insadd_DateTo IS NULL OR insadd_DateTo>=" & CaltaVik.Globals.Date2SqlStr(Me.ParentTableCM.Current("ins_Date")) & ")" & _
                                  ")" & _
                                ")"
            cmdSelect = "SELECT * FROM istInsuranceAddition, istInsuranceProductAddition " & _
                        "WHERE insadd_insco_TechId=" & Me.insco_TechId.ToString & " " & _
                            "AND insadd_SysActive=1 AND insprodadd_SysActive=1 " & _
                            "AND insprodadd_insadd_UniId=insadd_UniId " & _
                            "AND insprodadd_insprod_UniId=" & Me.ParentTableCM.Current("ins_insprod_UniId").ToString & " AND " & whereClause & _
                        " ORDER BY insadd_Name"
            CaltaVik.Globals.ExecuteReader(cmdSelect, Nothing, Me.InsurancePolicyDS1.istInsuranceAddition, False, Nothing, -1)

            ' beallitjuk a kijeloleseket!
            For Each dtrv In AdditionView
                ' Additions with insadd_Show false get DBNull in "selected"; the others start
                ' unselected as False.
                If Not dtrv("insadd_Show") Then
                    dtrv("selected") = DBNull.Value
                Else
                    dtrv("selected") = False
                End If
            Next
            ' The position-changed handler is invoked directly so controls bound to the current
            ' addition reflect the reloaded rows; it is skipped while AdditionCM does not exist.
            If Not IsNothing(Me.AdditionCM) Then Me.AdditionCM_PositionChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Each value names the action SetSheetButton_Click performs on its next call.
    ''' </summary>
    Private Enum CommandEditTypes
        Outdoor = 0
        Accept = 1
        Cancel = -1
    End Enum

End Class
