' A CaltaVik.DataForm for editing users. It shows active users grouped under their offices in a
' tree and validates name, code, login, password, office-change fields and group memberships
' before the base form saves. The base form drives the flow through its events.
' _InitializeDataForm sets up the buttons, the lookups and the parent source. _PositonChanged
' reloads the current user's groups into UserDS1.istGroup and the checked list. _Save validates
' the record and writes hashed credentials and group flags into the data, and _Saveing then pushes
' the istGroup changes inside the save transaction. UserGroupMap links checked-list positions to
' group ids, so it is rebuilt whenever the list is, and the tree follows the current record
' through the user_UniId kept in each user node's Tag.
Option Strict Off
Option Explicit On 

Imports CaltaVik
Imports C1.Win.C1Input

Public Class daldelorUser
    Inherits CaltaVik.DataForm
    'Azonosítóhoz társított csoportok
    Dim UserGroupMap() As Integer

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' True shows the login and password labels and inputs and hides the modify button; False does
    ''' the reverse. AddNew and the modify button pass True, and the return to Normal state passes
    ''' False, so an existing user's credential boxes stay hidden until asked for.
    ''' </summary>
    Private Sub ChangeLoginFields(ByVal enable As Boolean)
        l_user_login.Visible = enable
        l_user_pwd.Visible = enable
        l_user_pwd2.Visible = enable

        c_user_Login.Visible = enable
        c_user_Password.Visible = enable
        c_user_Password2.Visible = enable

        ModifyLoginInfoBTN.Visible = Not enable

    End Sub

    ''' <summary>
    ''' Searches only the second tree level, the user nodes under office nodes. The first node whose
    ''' Tag matches the current record's user_UniId is scrolled into view and selected. If no node
    ''' matches, the selection is left as it was.
    ''' </summary>
    Private Sub SelectActualTreeNode()
        Dim parentnode As TreeNode
        Dim childnode As TreeNode

        For Each parentnode In UserTV.Nodes
            For Each childnode In parentnode.Nodes
                ' Tag is an Object; with Option Strict Off it is compared late-bound against the
                ' string form of user_UniId.
                If (childnode.Tag = ParentTableCM.Current.Item("user_UniId").ToString) Then
                    childnode.EnsureVisible()
                    UserTV.SelectedNode = childnode
                    Exit Sub
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the tree from the in-memory UserDS1 tables, not from the database. Office nodes are
    ''' sorted by office_Name and carry office_TechId in Tag. User nodes are sorted by user_Name and
    ''' carry user_UniId in Tag. _AddNew and UserTV_AfterSelect rely on this: a node without a
    ''' parent is an office.
    ''' </summary>
    Private Sub UpdateTreeView()
        ' Repainting is suspended while the nodes are cleared and re-added, and EndUpdate at the
        ' end resumes it.
        UserTV.BeginUpdate()
        UserTV.Nodes.Clear()


        Dim officeDV As DataView
        officeDV = New DataView(UserDS1.istOffice, "", "office_Name", DataViewRowState.CurrentRows)
        Dim dr As DataRowView
        Dim tnoffice As TreeNode
        For Each dr In officeDV
            ' Rows with office_TechId 0 get no node.
            If Not (dr.Item("office_TechId") = 0) Then
                tnoffice = New TreeNode(CType(dr.Item("office_Name"), System.String))
                tnoffice.Tag = dr.Item("office_TechId")

                Dim userDV As DataView
                ' The row filter is built as text; for example, office 5 gives
                ' "user_office_TechId=5". An office with no users still gets a node, added below.
                userDV = New DataView(UserDS1.istUser, "user_office_TechId=" + dr.Item("office_TechId").ToString, "user_Name", DataViewRowState.CurrentRows)
                Dim dr2 As DataRowView
                Dim tnuser As TreeNode
                For Each dr2 In userDV
                    ' User 1 is left out of the tree, matching the parent source filter set in
                    ' _InitializeDataForm.
                    If Not (dr2.Item("user_TechId") = 1) Then
                        tnuser = New TreeNode(CType(dr2.Item("user_Name"), System.String))
                        tnuser.Tag = dr2.Item("user_UniId")
                        tnoffice.Nodes.Add(tnuser)
                    End If
                Next
                UserTV.Nodes.Add(tnoffice)
            End If
        Next
        UserTV.EndUpdate()
    End Sub

    ''' <summary>
    ''' Lists istGroup rows in table order, skipping group_UniId 1, with each box checked from
    ''' group_Include. ReDim gives UserGroupMap Count+1 slots. For example, rows with UniIds 1, 4
    ''' and 7 give list items for 4 and 7 at positions 0 and 1, and UserGroupMap is {4, 7, 0, 0}.
    ''' </summary>
    Private Sub LoadPermissionList()
        permCLB.BeginUpdate()
        permCLB.Items.Clear()
        Dim index As Integer = 0
        ReDim UserGroupMap(UserDS1.istGroup.Rows.Count)
        Dim dr As DataRow

        For Each dr In UserDS1.istGroup
            If Not (dr("group_UniId") = 1) Then
                permCLB.Items.Add(dr("group_Name"), dr("group_Include"))
                UserGroupMap(index) = CInt(dr("group_UniId"))
                index = index + 1
            End If
        Next
        permCLB.EndUpdate()
    End Sub

#Region " Form triggered events "

    ''' <summary>
    ''' The tree is built before the record is positioned so that SelectActualTreeNode has nodes to
    ''' search.
    ''' </summary>
    Private Sub daldelorUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UpdateTreeView()
        Clear_Errors()

        ' The form opens on the record whose UniId daldelorMain.User_View holds.
        ID = CType(daldelorMain.User_View.UniId, System.Int32)
        SelectActualTreeNode()

        ' Groups are loaded only when the parent source has at least one row.
        If ParentTableCM.Count > 0 Then
            UserGroupSDA.Fill(UserDS1.istGroup)
            LoadPermissionList()
        End If

    End Sub

    ''' <summary>
    ''' Only selections made by mouse or keyboard on a user node move the form's record, with ID
    ''' taken from the node's user_UniId Tag. Selections set in code report TreeViewAction.Unknown,
    ''' so SelectActualTreeNode does not feed back into this handler. Clicks on office nodes are
    ''' ignored.
    ''' </summary>
    Private Sub UserTV_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles UserTV.AfterSelect
        If ((e.Action = TreeViewAction.ByKeyboard) Or (e.Action = TreeViewAction.ByMouse)) And Not (e.Node.Parent Is Nothing) Then
            ID = CType(e.Node.Tag, System.Int32)
        End If
    End Sub

    ''' <summary>
    ''' A change-office value of 0 means no office change, so both dates are nulled and their error
    ''' marks cleared. Any other value has its dates checked at once.
    ''' </summary>
    Private Sub n_user_change_office_TechId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_user_change_office_TechId.SelectedValueChanged
        ' Under Mono the box reports a change while its office list fills, before the form has its records.
        If ParentTableCM Is Nothing Then Exit Sub
        If (n_user_change_office_TechId.SelectedValue = 0) Then
            d_user_ChangeDateFrom.ValueIsDbNull = True
            d_user_ChangeDateTo.ValueIsDbNull = True
            ErrorProvider.SetError(d_user_ChangeDateFrom, "")
            ErrorProvider.SetError(d_user_ChangeDateTo, "")
            ErrorProvider.SetError(n_user_change_office_TechId, "")
        Else
            CheckChangeDates()
        End If
    End Sub

    Private Sub ModifyLoginInfoBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyLoginInfoBTN.Click
        ChangeLoginFields(True)
    End Sub

    ''' <summary>
    ''' GetAccess(39) chooses between two SetNaviButtons calls that differ only in their second and
    ''' third arguments. After that, the active-office and locale lookups are registered, and the
    ''' parent source is set up sorted by user_Name with user 1 and inactive users filtered out.
    ''' </summary>
    Private Sub daldelorUser__InitializeDataForm() Handles MyBase._InitializeDataForm
        If CaltaVik.Globals.GetAccess(39, Nothing) Then
            SetNaviButtons(True, True, True, False, True, False, True)
        Else
            SetNaviButtons(True, False, False, False, True, False, True)
        End If

        AddAssistantView( _
            "SELECT office_TechId, office_Name " + _
            "FROM istOffice " + _
            "WHERE office_SysActive=1 " + _
            "ORDER BY office_Name", _
            UserDS1.istOffice, "--- Üres ---", 1)

        AddAssistantView("SELECT * FROM istLocale ORDER BY locale_Desc", UserDS1.istLocale, "", -1)
        SetParentDataSource(UserSDA, "user_Name", "user_TechId<>1 AND user_SysActive=1")

    End Sub

    ''' <summary>
    ''' Empties the typed credentials after a successful save. _Save writes login and password only
    ''' when these boxes contain text, so empty boxes leave the stored hashes as they are on the
    ''' next save.
    ''' </summary>
    Private Sub daldelorUser__Saved(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Saved
        c_user_Login.Text = ""
        c_user_Password.Text = ""
        c_user_Password2.Text = ""
    End Sub

    ''' <summary>
    ''' AddNew moves to the first tab and focuses the name box. On returning to Normal, the bindings
    ''' are refreshed and the tree rebuilt before the node is reselected, because clearing the tree
    ''' drops the selection. The group list and map are then rebuilt, and the credential boxes are
    ''' hidden again.
    ''' </summary>
    Private Sub daldelorUser__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Select Case e.FormState
            Case CaltaVik.Enums.FormStates.AddNew
                TabControl1.SelectedTab = TabControl1.TabPages(0)
                c_user_Name.Focus()
            Case CaltaVik.Enums.FormStates.Normal
                ParentTableCM.Refresh()
                Clear_Errors()
                UpdateTreeView()
                SelectActualTreeNode()
                LoadPermissionList()
                ChangeLoginFields(False)
        End Select
    End Sub

    ''' <summary>
    ''' Takes the new user's office from the tree selection: an office node gives its own Tag, and a
    ''' user node gives its parent office's Tag. Refresh pushes the value to the controls.
    ''' _PositonChanged then loads groups for the new record, and the credential boxes are shown
    ''' because a new user needs a login and a password.
    ''' </summary>
    Private Sub daldelorUser__AddNew() Handles MyBase._AddNew
        If UserTV.SelectedNode Is Nothing Then
            ' With no node selected, the office is left to be chosen in the office combo.
        ElseIf UserTV.SelectedNode.Parent Is Nothing Then
            ParentTableCM.Current.Item("user_office_TechId") = UserTV.SelectedNode.Tag
        Else
            ParentTableCM.Current.Item("user_office_TechId") = UserTV.SelectedNode.Parent.Tag
        End If
        ParentTableCM.Refresh()
        daldelorUser__PositonChanged()
        ChangeLoginFields(True)
    End Sub

    ''' <summary>
    ''' Sets the confirmation text for the delete and realigns the tree with the current record.
    ''' </summary>
    Private Sub daldelorUser__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        e.ConfirmMessage = CaltaVik.Globals.GetMessage(101)
        SelectActualTreeNode()
    End Sub

    Private Sub daldelorUser__Step() Handles MyBase._Step
        SelectActualTreeNode()
    End Sub

    ''' <summary>
    ''' Points the select and update commands at the current user's user_TechId, passed as a string.
    ''' istGroup is emptied before Fill so that it holds only this user's rows, and then the list
    ''' and UserGroupMap are rebuilt from it.
    ''' </summary>
    Private Sub daldelorUser__PositonChanged() Handles MyBase._PositonChanged
        UserGroupSDA.SelectCommand.Parameters("@usergroup_user_TechId").Value = ParentTableCM.Current.Item("user_TechId").ToString
        UserGroupSDA.UpdateCommand.Parameters("@usergroup_user_TechId").Value = ParentTableCM.Current.Item("user_TechId").ToString
        UserDS1.istGroup.Rows.Clear()
        UserGroupSDA.Fill(UserDS1.istGroup)
        LoadPermissionList()
    End Sub

    ''' <summary>
    ''' Enlists the group update in the base form's save transaction, so user and group changes go
    ''' through together. Update writes the group_Include changes made at the end of _Save.
    ''' </summary>
    Private Sub daldelorUser__Saveing(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Saveing
        UserGroupSDA.UpdateCommand.Transaction = e.Transaction
        UserGroupSDA.UpdateCommand.Parameters("@usergroup_user_TechId").Value = ParentTableCM.Current.Item("user_TechId").ToString
        UserGroupSDA.Update(UserDS1.istGroup)
    End Sub

    ''' <summary>
    ''' The validated handlers for the name, login and password boxes only clear their error once
    ''' the box has text. The errors themselves are set in _Save.
    ''' </summary>
    Private Sub c_user_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_user_Name.Validated
        If Me.c_user_Name.Text.Length > 0 Then
            ErrorProvider.SetError(Me.c_user_Name, "")
        End If
    End Sub

    Private Sub c_user_Login_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_user_Login.Validated
        If Me.c_user_Login.Text.Length > 0 Then
            ErrorProvider.SetError(Me.c_user_Login, "")
        End If
    End Sub

    Private Sub c_user_Password_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_user_Password.Validated
        If Me.c_user_Password.Text.Length > 0 Then
            ErrorProvider.SetError(Me.c_user_Password, "")
        End If
    End Sub

    Private Sub c_user_Password2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_user_Password2.Validated
        If Me.c_user_Password2.Text.Length > 0 Then
            ErrorProvider.SetError(Me.c_user_Password2, "")
        End If
    End Sub

    ''' <summary>
    ''' The current office and the change-to office must differ. Equal values mark both combos with
    ''' message 94, and any difference clears both. n_user_office_TechId_Validated applies the same
    ''' rule.
    ''' </summary>
    Private Sub n_user_change_office_TechId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_user_change_office_TechId.Validated
        If Not (n_user_change_office_TechId.SelectedValue = n_user_office_TechId.SelectedValue) Then
            ErrorProvider.SetError(n_user_office_TechId, "")
            ErrorProvider.SetError(n_user_change_office_TechId, "")
        Else
            ErrorProvider.SetError(n_user_office_TechId, CaltaVik.Globals.GetMessage(94))
            ErrorProvider.SetError(n_user_change_office_TechId, CaltaVik.Globals.GetMessage(94))
        End If
    End Sub

    Private Sub n_user_office_TechId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_user_office_TechId.Validated
        If Not (n_user_change_office_TechId.SelectedValue = n_user_office_TechId.SelectedValue) Then
            ErrorProvider.SetError(n_user_office_TechId, "")
            ErrorProvider.SetError(n_user_change_office_TechId, "")
        Else
            ErrorProvider.SetError(n_user_office_TechId, CaltaVik.Globals.GetMessage(94))
            ErrorProvider.SetError(n_user_change_office_TechId, CaltaVik.Globals.GetMessage(94))
        End If
    End Sub

    ''' <summary>
    ''' The dates are checked only when a change-to office is chosen. d_user_ChangeDateTo_Validated
    ''' does the same for the end date.
    ''' </summary>
    Private Sub d_user_ChangeDateFrom_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles d_user_ChangeDateFrom.Validated
        If Not (n_user_change_office_TechId.SelectedValue = 0) Then
            CheckChangeDates()
        End If
    End Sub

    Private Sub d_user_ChangeDateTo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles d_user_ChangeDateTo.Validated
        If Not (n_user_change_office_TechId.SelectedValue = 0) Then
            CheckChangeDates()
        End If
    End Sub

    ''' <summary>
    ''' The code error is cleared on any edit. Duplicate codes are found only by the query in _Save.
    ''' </summary>
    Private Sub c_user_Code_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_user_Code.Validated
        ErrorProvider.SetError(c_user_Code, "")
    End Sub


#Region " Permission list eventjei "
    ''' <summary>
    ''' The group error clears once at least one group is checked. The SelectedIndexChanged handler
    ''' below does the same while the list is in use.
    ''' </summary>
    Private Sub permCLB_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles permCLB.Validated
        If Me.permCLB.CheckedIndices.Count > 0 Then
            ErrorProvider.SetError(Me.permCLB, "")
        End If
    End Sub

    Private Sub permCLB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles permCLB.SelectedIndexChanged
        If Me.permCLB.CheckedIndices.Count > 0 Then
            ErrorProvider.SetError(Me.permCLB, "")
        End If
    End Sub
#End Region

#End Region


    ''' <summary>
    ''' Empties the error text on every control that any check marks. Load, the return to Normal
    ''' state and the start of _Save call it, so only current failures stay marked.
    ''' </summary>
    Private Sub Clear_Errors()
        ErrorProvider.SetError(c_user_Name, "")
        ErrorProvider.SetError(c_user_Login, "")
        ErrorProvider.SetError(c_user_Password, "")
        ErrorProvider.SetError(c_user_Password2, "")
        ErrorProvider.SetError(n_user_office_TechId, "")
        ErrorProvider.SetError(n_user_change_office_TechId, "")
        ErrorProvider.SetError(d_user_ChangeDateFrom, "")
        ErrorProvider.SetError(d_user_ChangeDateTo, "")
        ErrorProvider.SetError(c_user_Code, "")
        ErrorProvider.SetError(permCLB, "")
    End Sub

    ''' <summary>
    ''' Reads both dates from the current record, not from the controls, and returns True when there
    ''' is a problem. Each missing date is marked on its own with message 96, so both can be flagged
    ''' at once.
    ''' </summary>
    Private Function CheckChangeDates() As Boolean
        Dim retValue As Boolean = False
        'Irodaváltás dátuma nem lehet üres
        If IsDBNull(ParentTableCM.Current.Item("user_ChangeDateFrom")) Then
            ErrorProvider.SetError(d_user_ChangeDateFrom, CaltaVik.Globals.GetMessage(96))
            retValue = True
            TabControl1.SelectedTab = CType(d_user_ChangeDateFrom.Parent.Parent, System.Windows.Forms.TabPage)
        End If
        If IsDBNull(ParentTableCM.Current.Item("user_ChangeDateTo")) Then
            ErrorProvider.SetError(d_user_ChangeDateTo, CaltaVik.Globals.GetMessage(96))
            retValue = True
            TabControl1.SelectedTab = CType(d_user_ChangeDateTo.Parent.Parent, System.Windows.Forms.TabPage)
        End If
        ' The order check runs only when both dates are present. A From date later than the To
        ' date marks both with message 95. Equal dates pass because the comparison is strict.
        If Not retValue Then
            If (ParentTableCM.Current.Item("user_ChangeDateFrom") > ParentTableCM.Current.Item("user_ChangeDateTo")) Then
                ErrorProvider.SetError(d_user_ChangeDateFrom, CaltaVik.Globals.GetMessage(95))
                ErrorProvider.SetError(d_user_ChangeDateTo, CaltaVik.Globals.GetMessage(95))
                retValue = True
                TabControl1.SelectedTab = CType(d_user_ChangeDateTo.Parent.Parent, System.Windows.Forms.TabPage)
            End If
        End If
        ' Both marks are cleared only when every date check passed.
        If Not retValue Then
            ErrorProvider.SetError(d_user_ChangeDateFrom, "")
            ErrorProvider.SetError(d_user_ChangeDateTo, "")
        End If
        Return (retValue)
    End Function

    ''' <summary>
    ''' Runs every validation, each one setting e.Cancel and switching to its tab, so all failing
    ''' fields are marked in one pass and the last failure decides which tab shows. Only when all of
    ''' them pass does it check the login's uniqueness, write the login and password hashes, and
    ''' copy the group checks into istGroup. Any exception is logged and cancels the save.
    ''' </summary>
    Private Sub daldelorUser__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        Dim sql As String
        Dim dbint As Integer
        Dim dbbinary() As Byte
        Try
            Clear_Errors()
            'Név nem lehet üres
            If (Me.c_user_Name.Text.Length = 0) Then
                ErrorProvider.SetError(Me.c_user_Name, CaltaVik.Globals.GetMessage(66))
                e.Cancel = True
                TabControl1.SelectedTab = CType(c_user_Name.Parent, System.Windows.Forms.TabPage)
            End If
            ' Felvitelkor kell login, password
            If ((FormState = CaltaVik.Enums.FormStates.AddNew) And (Me.c_user_Login.Text.Length = 0)) Then
                ErrorProvider.SetError(Me.c_user_Login, CaltaVik.Globals.GetMessage(67))
                e.Cancel = True
                TabControl1.SelectedTab = CType(c_user_Login.Parent, System.Windows.Forms.TabPage)
            End If
            If ((FormState = CaltaVik.Enums.FormStates.AddNew) And (Me.c_user_Password.Text.Length = 0)) Then
                ErrorProvider.SetError(Me.c_user_Password, CaltaVik.Globals.GetMessage(68))
                e.Cancel = True
                TabControl1.SelectedTab = CType(c_user_Password.Parent, System.Windows.Forms.TabPage)
            End If
            ' A két jelszónak egyeznie kell
            If (Me.c_user_Password.Text <> Me.c_user_Password2.Text) Then
                ErrorProvider.SetError(Me.c_user_Password2, CaltaVik.Globals.GetMessage(69))
                e.Cancel = True
                TabControl1.SelectedTab = CType(c_user_Password2.Parent, System.Windows.Forms.TabPage)
            End If
            'Aktuális iroda és az új iroda nem egyezhet meg
            If (ParentTableCM.Current.Item("user_office_TechId") = ParentTableCM.Current.Item("user_changeoffice_TechId")) Then
                ErrorProvider.SetError(n_user_office_TechId, CaltaVik.Globals.GetMessage(94))
                ErrorProvider.SetError(n_user_change_office_TechId, CaltaVik.Globals.GetMessage(94))
                e.Cancel = True
                TabControl1.SelectedTab = CType(n_user_change_office_TechId.Parent.Parent, System.Windows.Forms.TabPage)
            End If

            ' Irodaváltásnál van-e beállítva a tól-ig
            If Not e.Cancel Then
                If Not (ParentTableCM.Current.Item("user_changeoffice_TechId") = 0) Then
                    e.Cancel = CheckChangeDates()
                Else
                    d_user_ChangeDateFrom.ValueIsDbNull = True
                    d_user_ChangeDateTo.ValueIsDbNull = True
                End If
            End If
            'Kód nem egyezhet meg egy aktív felhasználó kódjával
            If Not (Me.c_user_Code.Text.Length = 0) Then
                sql = "SELECT COUNT(*) " + _
                      "FROM istUser " + _
                      "WHERE user_SysActive=1 AND user_TechId<>" + _
                      ParentTableCM.Current.Item("user_TechId").ToString + _
                      " AND user_Code='" + Convert.ToString(ParentTableCM.Current.Item("user_Code")).Replace("'", "''") + "'"
                dbint = CType(CaltaVik.Globals.ExecuteScalar(sql, Connection, False), System.Int32)
                If (dbint > 0) Then
                    ErrorProvider.SetError(c_user_Code, CaltaVik.Globals.GetMessage(102))
                    e.Cancel = True
                    TabControl1.SelectedTab = CType(c_user_Code.Parent, System.Windows.Forms.TabPage)
                End If
            End If
            'Név nem egyezhet meg egy aktív felhasználó nevével
            sql = "SELECT COUNT(*) " + _
                  "FROM istUser " + _
                  "WHERE user_SysActive=1 AND user_TechId<>" + _
                  ParentTableCM.Current.Item("user_TechId").ToString + _
                  " AND user_Name='" + Convert.ToString(ParentTableCM.Current.Item("user_Name")).Replace("'", "''") + "'"
            dbint = CType(CaltaVik.Globals.ExecuteScalar(sql, Connection, False), System.Int32)
            If (dbint > 0) Then
                ErrorProvider.SetError(c_user_Name, CaltaVik.Globals.GetMessage(103))
                e.Cancel = True
                TabControl1.SelectedTab = CType(c_user_Name.Parent, System.Windows.Forms.TabPage)
            End If
            'Csoport nem lehet üres
            If permCLB.CheckedIndices.Count < 1 Then
                ErrorProvider.SetError(permCLB, CaltaVik.Globals.GetMessage(177))
                e.Cancel = True
                TabControl1.SelectedTab = CType(permCLB.Parent, System.Windows.Forms.TabPage)
            End If

            ' Stops before touching the record, so no hashes or group flags are written into a
            ' record that will not be saved.
            If e.Cancel = True Then
                Exit Sub
            End If

            ' Logins are compared by hash. GetDolphyHash makes the bytes, Hash2Str puts them into
            ' the query, and the bytes themselves are stored in user_Login. If another active user
            ' already has this login, message 104 is shown and the method exits, leaving the
            ' password and groups unchanged.
            If (Me.c_user_Login.Text.Length > 0) Then
                dbbinary = CaltaVik.Globals.GetDolphyHash(Me.c_user_Login.Text)
                sql = "SELECT COUNT(*) " + _
                      "FROM istUser " + _
                      "WHERE user_SysActive=1 AND user_TechId<>" + _
                      ParentTableCM.Current.Item("user_TechId").ToString + _
                      " AND user_Login=" + CaltaVik.Globals.Hash2Str(dbbinary)
                dbint = CType(CaltaVik.Globals.ExecuteScalar(sql, Connection, False), System.Int32)
                If (dbint = 0) Then
                    ParentTableCM.Current("user_Login") = dbbinary
                Else
                    ErrorProvider.SetError(Me.c_user_Login, CaltaVik.Globals.GetMessage(104))
                    e.Cancel = True
                    Exit Sub
                End If
            End If
            ' Jelszó csak akkor, ha mindkettõ azonos és van bent értéke van
            If (Me.c_user_Password.Text.Length > 0) Then
                If (Me.c_user_Password.Text = Me.c_user_Password2.Text) Then
                    ParentTableCM.Current("user_Password") = CaltaVik.Globals.GetDolphyHash(Me.c_user_Password.Text)
                End If
            End If

            Dim j As Integer
            Dim checked As Boolean
            Dim dr As DataRow
            ' For each list position j, finds the istGroup row whose group_UniId equals
            ' UserGroupMap(j) and sets group_Include only when it differs, so unchanged rows stay
            ' unmodified for the update in _Saveing. For example, if item 1 maps to group 7 and is
            ' now checked while its row holds False, that row becomes True.
            For j = 0 To permCLB.Items.Count - 1
                checked = permCLB.CheckedIndices.Contains(j)
                For Each dr In UserDS1.istGroup.Rows
                    If (dr("group_UniId") = UserGroupMap(j)) Then
                        If Not (dr("group_Include") = checked) Then
                            dr("group_Include") = checked
                            Exit For
                        Else
                            Exit For
                        End If
                    End If
                Next
            Next
        Catch ex As Exception
            ' The failure is logged and the save cancelled instead of the exception reaching the
            ' base form.
            CaltaVik.Globals.Log(ex)
            e.Cancel = True
        End Try

    End Sub
End Class
