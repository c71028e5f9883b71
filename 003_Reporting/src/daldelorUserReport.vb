' Lets the logged-in user choose favourite reports from two trees with the same report categories:
' ReportTV holds reports the user may open but has not chosen, and FavoriteTV holds those matching
' the user's istUserReport rows. Adding or removing a report changes the in-memory dataset row and
' moves the tree node to the other tree in name order, so trees and dataset stay in step without
' querying again. FillTreeView rebuilds both trees from the database and dataset on load and on
' cancel. Both buttons act only on report nodes, and the select handlers enable them only in
' Update state.
Imports CaltaVik.Globals

Public Class daldelorUserReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Lists every report category; each repcat_UniId becomes the %REPCAT% value of
    ''' SQL_SELECT_REPORTS in FillTreeView.
    ''' </summary>
    Private SQL_SELECT_REPORTCATS As String = _
        "SELECT repcat_UniId, repcat_Name " & _
        "FROM istReportCategory " & _
        "ORDER BY repcat_Name"
    ''' <summary>
    ''' %REPCAT% is replaced with the category id as integer text; ORDER BY rep_Name sets the first
    ''' order of each category's children, which the insertion loops in the two button handlers then
    ''' keep.
    ''' </summary>
    Private SQL_SELECT_REPORTS As String = _
        "SELECT rep_UniId, rep_Name, rep_rule_UniId " & _
        "FROM istReport WHERE rep_repcat_UniId=%REPCAT% " & _
        "ORDER BY rep_Name"
    ''' <summary>
    ''' TechId of the logged-in user, set when the form data is initialised and written into each
    ''' new favourite row.
    ''' </summary>
    Private userTechId As Integer

    ''' <summary>
    ''' The adapter parameter and the parent filter both use the same TechId, so the dataset loads
    ''' and shows only this user's favourites.
    ''' </summary>
    Private Sub daldelorUserReport__InitializeDataForm() Handles Me._InitializeDataForm
        Dim filter As String

        userTechId = CType(MDIParent.User_Logged.TechId, Integer)
        filter = "userrep_user_TechId=" & userTechId.ToString

        UserReportDA.SelectCommand.Parameters("@user_TechId").Value = userTechId
        SetNaviButtons(False, False, True, False, False, False, True)
        SetParentDataSource(UserReportDA, "", filter)
    End Sub

    ''' <summary>
    ''' Re-runs both select handlers, which ignore e, so the buttons follow the new form state; if a
    ''' tree has no selected node its button keeps its previous state.
    ''' </summary>
    Private Sub daldelorUserReport__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged

        FavoriteTV_AfterSelect(Me, Nothing)
        ReportTV_AfterSelect(Me, Nothing)
    End Sub

    ''' <summary>
    ''' Rebuilding the trees puts back any nodes moved during the discarded edit.
    ''' </summary>
    Private Sub daldelorUserReport__Canceled() Handles MyBase._Canceled
        FillTreeView()
    End Sub

    Private Sub daldelorUserReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTreeView()
        ' Reports are added only while the list is modified, and an empty list offers no Modify:
        ' with no favourite yet the screen opens modified, so the first one can be added and saved.
        If ParentView.Count = 0 Then FormState = CaltaVik.Enums.FormStates.Update
    End Sub

    ''' <summary>
    ''' Category nodes have no parent, so only a report node under a category can enable removal.
    ''' </summary>
    Private Sub FavoriteTV_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles FavoriteTV.AfterSelect
        If Not IsNothing(FavoriteTV.SelectedNode) Then
            RemoveReportButton.Enabled = Not IsNothing(FavoriteTV.SelectedNode.Parent) _
                    And Me.FormState = CaltaVik.Enums.FormStates.Update
        End If
    End Sub

    Private Sub ReportTV_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles ReportTV.AfterSelect
        If Not IsNothing(ReportTV.SelectedNode) Then
            AddReportButton.Enabled = Not IsNothing(ReportTV.SelectedNode.Parent) _
                    And Me.FormState = CaltaVik.Enums.FormStates.Update
        End If
    End Sub

    Private Sub AddReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddReportButton.Click
        If Not IsNothing(ReportTV.SelectedNode) Then
            If Not IsNothing(ReportTV.SelectedNode.Parent) Then
                Dim rowsarr() As DataRow
                Dim repId, repcatId As Integer
                Dim rowObj As UserReportDS.istUserReportRow
                Dim tmpnode As TreeNode

                repId = CType(ReportTV.SelectedNode.Tag, Integer)
                repcatId = CType(ReportTV.SelectedNode.Parent.Tag, Integer)
                ' Deleted rows are included so a favourite removed and re-added in one edit
                ' restores its original row instead of adding a duplicate: removing report 7 marks
                ' its row Deleted, and adding 7 again calls RejectChanges.
                rowsarr = UserReportDS1.istUserReport.Select("userrep_rep_UniId=" & repId.ToString, "", DataViewRowState.CurrentRows Or DataViewRowState.Deleted)
                ' A found row that is not Deleted is left as it is.
                If rowsarr.Length > 0 Then
                    If rowsarr(0).RowState = DataRowState.Deleted Then rowsarr(0).RejectChanges()
                Else
                    rowObj = CType(UserReportDS1.istUserReport.NewRow, UserReportDS.istUserReportRow)
                    rowObj.userrep_rep_UniId = repId
                    rowObj.userrep_user_TechId = userTechId
                    UserReportDS1.istUserReport.Rows.Add(rowObj)
                End If

                ' Category nodes carry the category id in Tag, which picks the matching category
                ' in the other tree.
                For Each tmpnode In FavoriteTV.Nodes
                    If tmpnode.Tag = repcatId Then
                        Dim nextnode As TreeNode
                        Dim i As Integer

                        nextnode = New TreeNode(ReportTV.SelectedNode.Text)
                        nextnode.Tag = repId
                        i = 0
                        ' Finds the first child that does not sort before the new text under a
                        ' case-sensitive binary compare: with children Alpha, Delta and new Beta,
                        ' i stops at 1 and Beta goes between them.
                        While (i < tmpnode.Nodes.Count) AndAlso (StrComp(tmpnode.Nodes(i).Text, nextnode.Text, CompareMethod.Binary) < 0)
                            i += 1
                        End While
                        tmpnode.Nodes.Insert(i, nextnode)
                        nextnode.Expand()
                        Exit For
                    End If
                Next

                ' The node is removed only after its text has been copied into the new node.
                ReportTV.SelectedNode.Remove()
                ReportTV.Focus()
            End If
        End If
    End Sub

    Private Sub RemoveReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveReportButton.Click
        If Not IsNothing(FavoriteTV.SelectedNode) Then
            If Not IsNothing(FavoriteTV.SelectedNode.Parent) Then
                Dim rowsarr() As DataRow
                Dim repId, repcatId As Integer
                Dim tmpnode As TreeNode

                repId = CType(FavoriteTV.SelectedNode.Tag, Integer)
                repcatId = CType(FavoriteTV.SelectedNode.Parent.Tag, Integer)
                rowsarr = UserReportDS1.istUserReport.Select("userrep_rep_UniId=" & repId.ToString, "", DataViewRowState.CurrentRows Or DataViewRowState.Deleted)
                ' Deleting a row that was added in this edit discards it, so nothing is sent for a
                ' favourite added and removed before saving.
                If rowsarr.Length > 0 Then rowsarr(0).Delete()

                For Each tmpnode In ReportTV.Nodes
                    If tmpnode.Tag = repcatId Then
                        Dim nextnode As TreeNode
                        Dim i As Integer

                        nextnode = New TreeNode(FavoriteTV.SelectedNode.Text)
                        nextnode.Tag = repId
                        i = 0
                        While (i < tmpnode.Nodes.Count) AndAlso (StrComp(tmpnode.Nodes(i).Text, nextnode.Text, CompareMethod.Binary) < 0)
                            i += 1
                        End While
                        tmpnode.Nodes.Insert(i, nextnode)
                        nextnode.Expand()
                        Exit For
                    End If
                Next

                FavoriteTV.SelectedNode.Remove()
                FavoriteTV.Focus()
            End If
        End If
    End Sub

    Private Sub FillTreeView()
        Dim cataDT, reportDT As DataTable
        Dim cataRow, reportRow As DataRow
        Dim ReportCataN, FavoriteN As TreeNode
        Dim nextnode As TreeNode

        ' BeginUpdate holds redrawing until both trees are built, and clearing first keeps
        ' repeated calls from load and cancel from duplicating nodes.
        ReportTV.BeginUpdate()
        ReportTV.Nodes.Clear()
        FavoriteTV.BeginUpdate()
        FavoriteTV.Nodes.Clear()

        cataDT = ExecuteReader(SQL_SELECT_REPORTCATS, Connection, Nothing, False, Nothing, -1)
        For Each cataRow In cataDT.Rows
            ' One report query runs for each category.
            reportDT = ExecuteReader(SQL_SELECT_REPORTS.Replace("%REPCAT%", CInt(cataRow("repcat_UniId")).ToString), Connection, Nothing, False, Nothing, -1)

            ReportCataN = New TreeNode(CType(cataRow("repcat_Name"), String))
            ReportCataN.Tag = CType(cataRow("repcat_UniId"), Integer)
            For Each reportRow In reportDT.Rows
                ' Select without a row state sees only current rows, so a report whose favourite
                ' row is deleted shows here; a rule id of 0 shows the report to everyone,
                ' otherwise GetAccess decides.
                If UserReportDS1.istUserReport.Select("userrep_rep_UniId=" & CInt(reportRow("rep_UniId")).ToString).Length = 0 AndAlso _
                        (reportRow("rep_rule_UniId") = 0 Or _
                        GetAccess(CType(reportRow("rep_rule_UniId"), Integer), Nothing)) Then

                    nextnode = New TreeNode(CType(reportRow("rep_Name"), String))
                    nextnode.Tag = CType(reportRow("rep_UniId"), Integer)
                    ReportCataN.Nodes.Add(nextnode)
                End If
            Next
            ' The category node is added even when empty, so the add and remove handlers can
            ' always find their target category.
            ReportTV.Nodes.Add(ReportCataN)

            FavoriteN = New TreeNode(CType(cataRow("repcat_Name"), String))
            FavoriteN.Tag = CType(cataRow("repcat_UniId"), Integer)
            ' Same rows and access test as above with the favourite check reversed, so each
            ' permitted report lands in exactly one tree.
            For Each reportRow In reportDT.Rows
                If UserReportDS1.istUserReport.Select("userrep_rep_UniId=" & CInt(reportRow("rep_UniId")).ToString).Length > 0 AndAlso _
                        (reportRow("rep_rule_UniId") = 0 Or _
                        GetAccess(CType(reportRow("rep_rule_UniId"), Integer), Nothing)) Then

                    nextnode = New TreeNode(CType(reportRow("rep_Name"), String))
                    nextnode.Tag = CType(reportRow("rep_UniId"), Integer)
                    FavoriteN.Nodes.Add(nextnode)
                End If
            Next
            FavoriteTV.Nodes.Add(FavoriteN)
        Next
        ReportTV.EndUpdate()
        FavoriteTV.EndUpdate()
    End Sub

End Class
