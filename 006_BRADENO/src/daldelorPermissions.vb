' A form for editing one group record and the set of rules included for that group. Moving to a
' group fills istRule with that group's rules. RuleView filters those rules by category, and
' PermCLB shows them as check boxes. CLBlineMap ties each list index back to a rule id, so
' ApplyPermissionList can write the check marks into the rows before a filter change or a save.
' The Saveing handler then writes istRule inside the save's transaction.
Imports CaltaVik

Public Class daldelorPermissions

    Inherits CaltaVik.DataForm

    Private myGray = System.Drawing.Color.FromArgb(255, 172, 168, 153)
    ''' <summary>
    ''' Index i holds the rule_UniId of list item i, in RuleView order. It has one more element than
    ''' there are items.
    ''' </summary>
    Private CLBlineMap() As Integer
    ''' <summary>
    ''' Set only while LoadPermissionList runs, so PermCLB_ItemCheck accepts the checked states that
    ''' Items.Add sets, whatever the form state.
    ''' </summary>
    Private CLBloading As Boolean = False

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' Rebuilds the list from the filtered view, keeping list order equal to view order. For
    ''' example, a filter leaving rules 7, 12 and 15 gives items 0 to 2 and a map of {7, 12, 15, 0}.
    ''' </summary>
    Private Sub LoadPermissionList()
        Me.PermCLB.BeginUpdate()
        Me.CLBloading = True
        Me.PermCLB.Items.Clear()
        Dim i As Integer = 0
        Dim r As Data.DataRowView

        ReDim Me.CLBlineMap(RuleView.Count)

        For Each r In Me.RuleView
            Me.PermCLB.Items.Add(r("rule_Name"), r("rule_Include"))
            Me.CLBlineMap(i) = r("rule_UniId")
            i += 1
        Next

        Me.PermCLB.EndUpdate()
        Me.CLBloading = False
    End Sub

    ''' <summary>
    ''' Reads the list and CLBlineMap as last loaded and searches the unfiltered istRule table, not
    ''' the view. The list therefore stays valid even after RowFilter has already changed.
    ''' </summary>
    Private Sub ApplyPermissionList()
        Dim active As Boolean
        Dim rule As DataRow
        Dim ruleid As Integer

        For i As Integer = 0 To Me.PermCLB.Items.Count - 1
            active = Me.PermCLB.CheckedIndices.Contains(i)

            ruleid = Me.CLBlineMap(i)

            ' Linear search for the row whose id matches the map entry.
            For Each rule In Me.GroupDS1.istRule.Rows
                If rule("rule_UniId") = ruleid Then Exit For
            Next

            ' When no row matches, the loop leaves rule on the last row, so the id is checked
            ' again. A row is written only when its value differs, which leaves unchanged rows
            ' unmodified.
            If rule("rule_UniId") = ruleid And rule("rule_Include") <> active Then
                rule("rule_Include") = active
            End If
        Next
    End Sub


    ''' <summary>
    ''' Which set of navigation buttons is shown depends on the access check.
    ''' </summary>
    Private Sub daldelorPermissions__InitializeDataForm() Handles Me._InitializeDataForm
        If GetAccess(40, Nothing) Then
            Me.SetNaviButtons(True, True, True, True, True, False, True)
        Else
            Me.SetNaviButtons(True, False, False, False, True, False, True)
        End If

        Me.SetParentDataSource(Me.GroupDSA, "group_Name", "")

        Me.AddAssistantView( _
        "SELECT rulecat_UniId, rulecat_Name " + _
        "FROM istRuleCategory WHERE rulecat_SysActive=1", _
         Me.GroupDS1.istRuleCategory, "Összes jogosultság", 1)
    End Sub

    ''' <summary>
    ''' Both adapter commands take the new group id. Clearing the table before Fill keeps the
    ''' previous group's rules out.
    ''' </summary>
    Private Sub daldelorPermissions__PositonChanged() Handles Me._PositonChanged
        Me.RuleDSA.SelectCommand.Parameters("@grouprule_group_UniId").Value = Me.ParentTableCM.Current.Item("group_UniId").ToString
        Me.RuleDSA.UpdateCommand.Parameters("@grouprule_group_UniId").Value = Me.ParentTableCM.Current.Item("group_UniId").ToString
        Me.GroupDS1.istRule.Rows.Clear()
        Me.RuleDSA.Fill(Me.GroupDS1.istRule)

        Me.LoadPermissionList()
    End Sub

    ''' <summary>
    ''' Back in browsing, the list is rebuilt from the row values.
    ''' </summary>
    Private Sub daldelorPermissions__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        Select Case e.FormState
            Case CaltaVik.Enums.FormStates.Browsing
                Me.LoadPermissionList()
        End Select
    End Sub

    ''' <summary>
    ''' An empty group name cancels the save. Otherwise the check marks are copied into the istRule
    ''' rows.
    ''' </summary>
    Private Sub daldelorPermissions__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        If Me.ParentTableCM.Current.Item("group_Name").Length = 0 Then
            Me.ErrorProvider.SetError(Me.c_group_Name, Globals.GetMessage(105))
            e.Cancel = True
        End If
        If e.Cancel Then Exit Sub

        Me.ApplyPermissionList()

    End Sub

    Private Sub daldelorPermissions__AddNew() Handles Me._AddNew
        Me.c_group_Name.Focus()
    End Sub

    Private Sub daldelorPermissions__Modify() Handles Me._Modify
        Me.c_group_Name.Focus()
    End Sub

    Private Sub daldelorPermissions__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        e.ConfirmMessage = Globals.GetMessage(109)
    End Sub

    Private Sub daldelorPermissions__Step() Handles Me._Step
        Me.GroupLB.SelectedValue = ID
    End Sub

    ''' <summary>
    ''' The rule update joins the transaction of the group save.
    ''' </summary>
    Private Sub daldelorPermissions__Saveing(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saveing
        Me.RuleDSA.UpdateCommand.Transaction = e.Transaction
        Me.RuleDSA.UpdateCommand.Parameters("@grouprule_group_UniId").Value = Me.ParentTableCM.Current.Item("group_UniId").ToString
        Me.RuleDSA.Update(Me.GroupDS1.istRule)
    End Sub

    ''' <summary>
    ''' A SelectedValue of 0 means no category filter. Pending check marks are saved to the rows
    ''' before the list is rebuilt under the new filter.
    ''' </summary>
    Private Sub c_rulecat_Name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_rulecat_Name.SelectedIndexChanged
        If Me.c_rulecat_Name.SelectedValue <> 0 Then
            Me.RuleView.RowFilter = "rule_rulecat_UniId=" + Me.c_rulecat_Name.SelectedValue.ToString
        Else
            Me.RuleView.RowFilter = ""
        End If
        Me.ApplyPermissionList()
        Me.LoadPermissionList()
    End Sub

    Private Sub daldelorPermissions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Choosing 0 and calling the handler directly makes sure the filter is cleared and the
        ' list built even if no change event fires.
        Me.c_rulecat_Name.SelectedValue = 0

        Me.c_rulecat_Name_SelectedIndexChanged(sender, e)

        Me.ClearErrors()

        'list items
        Me.LoadPermissionList()

    End Sub

    ''' <summary>
    ''' Allowed only while adding or modifying. It changes only the rows visible under the current
    ''' filter.
    ''' </summary>
    Private Sub SelectAll_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles SelectAll.Click
        If (Me.FormState = CaltaVik.Enums.FormStates.AddNew) Or (Me.FormState = CaltaVik.Enums.FormStates.Modify) Then
            Dim r As DataRowView
            For Each r In Me.RuleView
                r.Item("rule_Include") = 1
            Next
            Me.LoadPermissionList()
        End If
    End Sub

    Private Sub DeselectAll_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles DeselectAll.Click
        If (Me.FormState = CaltaVik.Enums.FormStates.AddNew) Or (Me.FormState = CaltaVik.Enums.FormStates.Modify) Then
            Dim r As DataRowView
            For Each r In Me.RuleView
                r.Item("rule_Include") = 0
            Next
            Me.LoadPermissionList()
        End If
    End Sub

    ''' <summary>
    ''' Outside loading and editing, any check change is undone by restoring the current value.
    ''' </summary>
    Private Sub PermCLB_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles PermCLB.ItemCheck
        If (Not Me.CLBloading) And (Not (Me.FormState = CaltaVik.Enums.FormStates.AddNew)) And (Not (Me.FormState = CaltaVik.Enums.FormStates.Modify)) Then
            e.NewValue = e.CurrentValue
        End If
    End Sub

#Region "Errorek kezelése"

    Private Sub ClearErrors()
        Me.ErrorProvider.SetError(Me.c_group_Name, "")
    End Sub

    ''' <summary>
    ''' Clears the error once the name is filled in. The error itself is set only on save.
    ''' </summary>
    Private Sub c_group_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_group_Name.Validated
        If Me.ParentTableCM.Current.Item("group_Name").Length > 0 Then
            Me.ErrorProvider.SetError(Me.c_group_Name, "")
        End If
    End Sub

#End Region

End Class
