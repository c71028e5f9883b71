''' <summary>
''' A maintenance form for pretence records that also shows them in a two-level tree, with types at
''' the top and their pretences beneath. Each node's Tag holds a UniId. The base form raises
''' lifecycle events that this class handles: after load, save and delete the tree is rebuilt from
''' PretenceDS and the node for ParentTableCM's current record is selected, while cancel and step
''' only reselect it. Picking a pretence node in the tree sets ID from its tag, and save is
''' cancelled while the name or type is missing.
''' </summary>
Public Class daldelorPretence

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub daldelorPretence__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, True, False, True)

        AddAssistantView("SELECT pretype_UniId, pretype_Name FROM istPretenceType WHERE pretype_SysActive=1 ORDER BY pretype_Name", PretenceDS.istPretenceType, "- Üres -", 1)

        SetParentDataSource(PretenceDA, "pretence_Name", "pretence_SysActive=1")
    End Sub

    Private Sub daldelorPretence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTreeView()
        SelectActualTreeNode()
    End Sub

    Private Sub daldelorPretence__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        If (e.FormState = CaltaVik.Enums.FormStates.stAdding Or _
            e.FormState = CaltaVik.Enums.FormStates.stEditing Or _
            e.FormState = CaltaVik.Enums.FormStates.stFinding) Then c_pretence_Name.Focus()
        ' Returning to browsing clears leftover error marks so they do not linger on a record that
        ' was not saved.
        If (e.FormState = CaltaVik.Enums.FormStates.stBrowsing) Then
            ErrorProvider.SetError(c_pretence_Name, "")
            ErrorProvider.SetError(pretence_pretencetype_UniId, "")
        End If
    End Sub

    Private Sub daldelorPretence__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        ' Both checks always run, so an empty name and a missing type are flagged together, and
        ' either one cancels the save.
        If c_pretence_Name.Text.Length = 0 Then
            ErrorProvider.SetError(c_pretence_Name, CaltaVik.Globals.GetMessage(24))
            e.Cancel = True
        Else
            ErrorProvider.SetError(c_pretence_Name, "")
        End If

        ' A SelectedValue of 0 counts as no type chosen; FillTreeView likewise never builds a node
        ' for type 0.
        If pretence_pretencetype_UniId.SelectedValue = 0 Then
            ErrorProvider.SetError(pretence_pretencetype_UniId, CaltaVik.Globals.GetMessage(25))
            e.Cancel = True
        Else
            ErrorProvider.SetError(pretence_pretencetype_UniId, "")
        End If
    End Sub

    Private Sub daldelorPretence__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' vbDefaultButton2 makes No the default button, so pressing Enter keeps the record.
        If MsgBox(CaltaVik.Globals.GetMessage(2), vbDefaultButton2 + vbQuestion + vbYesNo, "Törlés") = vbNo Then
            e.Cancel = True
        End If
    End Sub

    Private Sub c_pretence_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_pretence_Name.Validated
        ' This only clears the mark once the field has text; setting the error is left to the save
        ' handler.
        If c_pretence_Name.Text.Length > 0 Then
            ErrorProvider.SetError(c_pretence_Name, "")
        End If
    End Sub

    Private Sub pretence_pretencetype_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles pretence_pretencetype_UniId.Validated
        If pretence_pretencetype_UniId.SelectedValue > 0 Then
            ErrorProvider.SetError(pretence_pretencetype_UniId, "")
        End If
    End Sub


    Private Sub FillTreeView()
        Dim DV_Pretencetype, DV_Pretence As DataView
        Dim DRV_Pretencetype, DRV_Pretence As DataRowView
        Dim TN_Pretencetype, TN_Pretence As TreeNode

        ' BeginUpdate and EndUpdate stop the tree repainting once per added node during the
        ' rebuild.
        PretenceTreeView.BeginUpdate()

        PretenceTreeView.Nodes.Clear()

        DV_Pretencetype = New DataView(PretenceDS.istPretenceType, "pretype_UniId<>0", "pretype_Name", DataViewRowState.CurrentRows)

        For Each DRV_Pretencetype In DV_Pretencetype
            TN_Pretencetype = New TreeNode(DRV_Pretencetype("pretype_Name"))
            TN_Pretencetype.Tag = DRV_Pretencetype("pretype_UniId")

            ' Example: for type 5 the filter is "pretence_pretencetype_UniId=5". A pretence whose
            ' type has no node, such as type 0, never appears in the tree.
            DV_Pretence = New DataView(PretenceDS.istPretence, "pretence_pretencetype_UniId=" & DRV_Pretencetype("pretype_UniId").ToString, "pretence_Name", DataViewRowState.CurrentRows)

            For Each DRV_Pretence In DV_Pretence
                TN_Pretence = New TreeNode(DRV_Pretence("pretence_Name"))
                TN_Pretence.Tag = DRV_Pretence("pretence_UniId")
                TN_Pretencetype.Nodes.Add(TN_Pretence)
            Next

            PretenceTreeView.Nodes.Add(TN_Pretencetype)
        Next

        PretenceTreeView.EndUpdate()
    End Sub


    Private Sub PretenceTreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles PretenceTreeView.AfterSelect
        ' Selecting a node through SelectedNode in code reports the action as Unknown, so
        ' SelectActualTreeNode does not reset ID here. Type nodes have no parent and are ignored.
        If (e.Action = TreeViewAction.ByKeyboard Or e.Action = TreeViewAction.ByMouse) And e.Node.Parent IsNot Nothing Then
            ID = CInt(e.Node.Tag)
        End If
    End Sub

    Private Sub daldelorPretence__Saved(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Saved
        FillTreeView()
        SelectActualTreeNode()
    End Sub

    Private Sub daldelorPretence__AddNew() Handles MyBase._AddNew
        ' With nothing selected the new record keeps its default type. A type node gives its own
        ' tag, and a pretence node gives its parent's tag.
        If PretenceTreeView.SelectedNode Is Nothing Then
        ElseIf PretenceTreeView.SelectedNode.Parent Is Nothing Then
            ParentTableCM.Current.Item("pretence_pretencetype_UniId") = PretenceTreeView.SelectedNode.Tag
        Else
            ParentTableCM.Current.Item("pretence_pretencetype_UniId") = PretenceTreeView.SelectedNode.Parent.Tag
        End If
        ' Refresh pushes the assigned type into the bound controls.
        ParentTableCM.Refresh()
    End Sub

    Private Sub SelectActualTreeNode()
        Dim TN_Pretencetype, TN_Pretence As TreeNode

        For Each TN_Pretencetype In PretenceTreeView.Nodes
            For Each TN_Pretence In TN_Pretencetype.Nodes
                ' The Tag holds the raw id and is compared with its string form through VB's loose
                ' comparison. Only pretence nodes are searched, and if none matches, the selection
                ' stays as it was.
                If TN_Pretence.Tag = ParentTableCM.Current.Item("pretence_UniId").ToString Then
                    TN_Pretence.EnsureVisible()
                    PretenceTreeView.SelectedNode = TN_Pretence
                    Exit Sub
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Cancel and step only reselect the node; the tree is not rebuilt.
    ''' </summary>
    Private Sub daldelorPretence__Cancel() Handles MyBase._Cancel
        SelectActualTreeNode()
    End Sub

    Private Sub daldelorPretence__Deleted(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Deleted
        FillTreeView()
        SelectActualTreeNode()
    End Sub

    Private Sub daldelorPretence__Step() Handles MyBase._Step
        SelectActualTreeNode()
    End Sub

End Class
