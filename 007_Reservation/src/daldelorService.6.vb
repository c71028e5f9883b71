' Wires the form's buttons and input controls to its actions. Button clicks add or delete turns
' and services, reload the list, close the form, or toggle the transport-only filter. Control
' events keep the search date range, the day count and the grids consistent. The turn and interval
' handlers act only when a value is selected and the control is enabled, so changes to disabled
' controls do nothing.
Partial Public Class daldelorService
    Inherits CaltaVik.DataForm
#Region " Windows Form Designer generated code "
#End Region

#Region "Button"

    Private Sub AddNewTurnBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddNewTurnBTN.Click
        ' Both arguments are the current turn's resturn_DateTo value.
        AddNewTurn(ResTurnCM.Current("resturn_DateTo"), ResTurnCM.Current("resturn_DateTo"))
        ' Button states are refreshed after the add so they reflect the longer turn list.
        Call ControlTurnButtons()
        ResTurnCM.Position = ResTurnCM.Count - 1 ' เลื่อน CurrencyMangaer ไปยัง record สุดท้าย
    End Sub

    Private Sub AddServiceBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddServiceBTN.Click
        AddService()
    End Sub

    Private Sub OkBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkBTN.Click
        Me.Close()
    End Sub

    Private Sub DeleteServiceBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteServiceBTN.Click
        DeleteService()
    End Sub

    Private Sub DeleteTurnBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteTurnBTN.Click
        DeleteTurn()
    End Sub

    Private Sub RefreshBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshBTN.Click
        ReloadProgServ()
    End Sub

    Private Sub OnlyTransportBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OnlyTransportBTN.Click
        ' The checkbox is flipped first, so the panel, the reload and the button refresh all run
        ' with the new filter state.
        res_OnlyTransport.Checked = Not res_OnlyTransport.Checked
        ActivateSearchPanel()
        ReloadProgServ()
        ControlTurnButtons()
    End Sub

#End Region

#Region "Event"


    Private Sub resturn_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles resturn_UniId.SelectedValueChanged
        ' The turn change is handled only while a value is selected, the combo is enabled and the
        ' service panel is visible.
        If Not resturn_UniId.SelectedValue Is Nothing And resturn_UniId.Enabled And ServicePNL.Visible Then
            TurnChanged()
        End If
    End Sub

    Private Sub search_DateInterval_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles search_DateInterval.SelectedValueChanged
        If Not search_DateInterval.SelectedValue Is Nothing And search_DateInterval.Enabled Then
            ' With value 0, the end date is set equal to the start date and becomes editable, so
            ' the days are recomputed from that range. With any other value, the end date is
            ' cleared and disabled and the days are shown as "0".
            If search_DateInterval.SelectedValue = 0 Then
                search_DateTo.Value = search_DateFrom.Value
                Call SetSearchDays()
                search_DateTo.Enabled = True
            Else
                search_DateTo.Value = Nothing
                search_Days.Text = "0"
                search_DateTo.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Entering the grid activates its columns, and leaving it validates them, so edits are checked
    ''' when focus moves away.
    ''' </summary>
    Private Sub ResDetGrid_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResDetGrid.GotFocus
        ActivateResDetGridColumns(Nothing)
    End Sub

    Private Sub ResDetGrid_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResDetGrid.Leave
        ValidateResDetGridColumns()
    End Sub

    Private Sub TransStageGrid_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransStageGrid.Leave
        ValidateTransStageGridColumns()
    End Sub

    Private Sub search_DateFrom_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search_DateFrom.Leave
        ' Leaving either search date recomputes search_Days, which keeps it in step with the
        ' range.
        Call SetSearchDays()

    End Sub

    Private Sub search_DateTo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search_DateTo.Leave
        Call SetSearchDays()
    End Sub

#End Region

End Class
