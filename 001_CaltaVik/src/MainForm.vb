''' <summary>
''' Hosts the data screens as MDI children and drives one shared navigator toolbar that acts on
''' whichever child is active. Setting WhichForm picks the active screen, sets the navigator's own
''' Allow flags from its form type, makes it a child of this window and applies its FormState
''' through NavigatorState. NavigatorState then sets each button from three things: the child's own
''' permission fields, those Allow flags, and whether the child's ParentView has rows. Button clicks
''' and keyboard shortcuts fill the one reused event object and pass it to the child's
''' NavigatorEvents. FormBirth opens screens under the open-window limit, FormDeath forgets closed
''' ones, and OnMdiChildActivate keeps the active child in step.
''' </summary>
Public Class MainForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region " Variables "

    ''' <summary>
    ''' Limit on open child windows: 0 means no limit, otherwise FormBirth refuses ordinary screens
    ''' once this many children are open.
    ''' </summary>
    Private _MultiFormHandling As Byte = 0
    ''' <summary>
    ''' Active child; every navigator handler calls into it, so it must be set before any button is
    ''' enabled.
    ''' </summary>
    Private _WhichForm As DataForm = Nothing
    ''' <summary>
    ''' Last state applied by the NavigatorState setter; a SimpleForm never gets its state stored
    ''' here.
    ''' </summary>
    Private _NavigatorState As Enums.FormStates

    'General Variables
    Private DataSourceIsEmpty As Boolean = True
    ''' <summary>
    ''' One event object shared by all click handlers: each sets its button and event type just
    ''' before calling NavigatorEvents. The handlers' own e parameter hides this field, so they must
    ''' write Me.e.
    ''' </summary>
    Private e As New EventArgs.NavigatorEventTypeEventArg(Enums.NavigatorEventTypes.Move, Enums.NavigatorButtons.TopBTN)
    ''' <summary>
    ''' These Allow flags are set per form type in the WhichForm setter and ANDed with the child's
    ''' own flags in NavigatorState.
    ''' </summary>
    Private _AllowSteping As Boolean
    Private _AllowAddingNew As Boolean
    Private _AllowModifying As Boolean
    Private _AllowDeleting As Boolean
    Private _AllowSearching As Boolean
    Private _AllowPrinting As Boolean

#End Region

#Region " Properties "

    ''' <summary>
    ''' Read by FormBirth; being a Byte, the limit is at most 255 windows.
    ''' </summary>
    Public Property MultiFormHandling() As Byte
        Get
            Return _MultiFormHandling
        End Get
        Set(ByVal Value As Byte)
            _MultiFormHandling = Value
        End Set
    End Property

    'Property that points to the active child-form
    Public Property WhichForm() As DataForm
        Get
            Return _WhichForm
        End Get
        Set(ByVal Value As DataForm)
            ' With no active child the toolbar is greyed out as a whole.
            If IsNothing(Value) Then
                Call Navigator_Disabled()
            Else
                ' Stops an activation of the form already active from recomputing the buttons.
                If Value Is _WhichForm Then Exit Property 'No alteration to be made on the Navigator
                ' Form types not listed here leave the Allow flags as the previous child left
                ' them.
                Select Case Value.FormType
                    Case Enums.FormTypes.DataFrom, Enums.FormTypes.InsertForm, Enums.FormTypes.PrintForm, Enums.FormTypes.SubForm
                        _AllowSteping = True
                        _AllowAddingNew = True
                        _AllowModifying = True
                        _AllowDeleting = True
                        _AllowSearching = True
                        _AllowPrinting = True
                    Case Enums.FormTypes.ShowForm
                        _AllowSteping = False
                        _AllowAddingNew = False
                        _AllowModifying = True 'For viewing Code-Records
                        _AllowDeleting = False
                        _AllowSearching = False
                        _AllowPrinting = True
                End Select
                ' The field is set before NavigatorState runs, because that setter reads
                ' _WhichForm.
                _WhichForm = Value
                _WhichForm.MdiParent = Me
                ' Applies the child's current state so the buttons match it at once.
                NavigatorState = _WhichForm.FormState
            End If
        End Set
    End Property

    'Property that serves the state information of the DataForm needed to handle the Navigator buttons
    Public Property NavigatorState() As Enums.FormStates
        Get
            Return _NavigatorState
        End Get
        Set(ByVal Value As Enums.FormStates)
            ' A SimpleForm gets no navigator at all, and its state is not stored.
            If _WhichForm.FormType = Enums.FormTypes.SimpleForm Then
                Call Navigator_Disabled()
            Else
                ' On a print form the search button gives way to the zoom menu, and the
                ' data-source check is skipped.
                If WhichForm.FormType = Enums.FormTypes.PrintForm Then
                    Search_Command.Visible = False
                    Zoom_ContextMenu.Visible = True
                    DataSourceIsEmpty = False 'To Enable Printing Buttons when using CrystalReports
                Else
                    ' Updates DataSourceIsEmpty from the child's ParentView before the button
                    ' rules below use it.
                    Call CheckDataSource()
                    Search_Command.Visible = True
                    Zoom_ContextMenu.Visible = False
                End If

                ' While adding, modifying or searching, only Ok and Cancel stay usable, so the
                ' user must finish or cancel first.
                If Value = Enums.FormStates.AddNew Or Value = Enums.FormStates.Modify Or Value = Enums.FormStates.Search Then
                    Top_Command.Enabled = False
                    Up_Command.Enabled = False
                    Down_Command.Enabled = False
                    Bottom_Command.Enabled = False
                    AddNew_Command.Enabled = False
                    Modify_Command.Enabled = False
                    Delete_Command.Enabled = False
                    Search_Command.Enabled = False
                    Ok_Command.Enabled = True
                    Cancel_Command.Enabled = True
                    Print_Command.Enabled = False
                    PrintView_Command.Enabled = False
                    SaveToFile_Command.Enabled = False
                    Paste_Command.Enabled = False
                    Close_Command.Enabled = False
                End If
                ' Each button is on only when the child allows it, the navigator's Allow flag for
                ' this form type allows it and, for most buttons, the view has rows. Example:
                ' Browse with _Steping True but a view of 0 rows gives DataSourceIsEmpty True, so
                ' all four move buttons are off, while AddNew can still be on because it ignores
                ' the data check.
                If Value = Enums.FormStates.Browse Or Value = Enums.FormStates.NoData Then
                    'Enable the Navigator buttons
                    Top_Command.Enabled = _WhichForm._Steping And Not DataSourceIsEmpty And _AllowSteping
                    Up_Command.Enabled = _WhichForm._Steping And Not DataSourceIsEmpty And _AllowSteping
                    Down_Command.Enabled = _WhichForm._Steping And Not DataSourceIsEmpty And _AllowSteping
                    Bottom_Command.Enabled = _WhichForm._Steping And Not DataSourceIsEmpty And _AllowSteping
                    AddNew_Command.Enabled = _WhichForm._AddingNew And _AllowAddingNew
                    Modify_Command.Enabled = _WhichForm._Modifying And Not DataSourceIsEmpty And _AllowModifying
                    Delete_Command.Enabled = _WhichForm._Deleteing And Not DataSourceIsEmpty And _AllowDeleting
                    Search_Command.Enabled = _WhichForm._Searching And Not DataSourceIsEmpty And _AllowSearching
                    Ok_Command.Enabled = False
                    Cancel_Command.Enabled = False
                    Print_Command.Enabled = _WhichForm._PrintingPNL And Not DataSourceIsEmpty And _AllowPrinting
                    ' On a print form the preview button stays off, since the report is already
                    ' being shown.
                    PrintView_Command.Enabled = _WhichForm._PrintingPNL And Not DataSourceIsEmpty And _AllowPrinting And Not WhichForm.FormType = Enums.FormTypes.PrintForm
                    SaveToFile_Command.Enabled = _WhichForm._PrintingPNL And Not DataSourceIsEmpty And _AllowPrinting
                    ' Paste needs an InsertForm (or a list opened to hand its ticked rows to its parent) with data and ignores the Allow flags.
                    Paste_Command.Enabled = Not DataSourceIsEmpty And (_WhichForm.FormType = Enums.FormTypes.InsertForm Or _WhichForm.FormType = Enums.FormTypes.AS_CHILD_EDIT_PARENT)
                    ' Close depends only on the child's own flag.
                    Close_Command.Enabled = _WhichForm._Closing
                End If
                ' After a failed save the user can retry with Ok, drop the changes with Cancel, or
                ' close.
                If Value = Enums.FormStates.SaveFailed Then
                    Top_Command.Enabled = False
                    Up_Command.Enabled = False
                    Down_Command.Enabled = False
                    Bottom_Command.Enabled = False
                    AddNew_Command.Enabled = False
                    Modify_Command.Enabled = False
                    Delete_Command.Enabled = False
                    Search_Command.Enabled = False
                    Ok_Command.Enabled = True
                    Cancel_Command.Enabled = True
                    Print_Command.Enabled = False
                    PrintView_Command.Enabled = False
                    SaveToFile_Command.Enabled = False
                    Paste_Command.Enabled = False
                    Close_Command.Enabled = True
                End If
                ' Everything is off in these states, yet the toolbar itself stays enabled, unlike
                ' Navigator_Disabled.
                If Value = Enums.FormStates.EditChildTable Or Value = Enums.FormStates.ConnectionLost Then
                    Top_Command.Enabled = False
                    Up_Command.Enabled = False
                    Down_Command.Enabled = False
                    Bottom_Command.Enabled = False
                    AddNew_Command.Enabled = False
                    Modify_Command.Enabled = False
                    Delete_Command.Enabled = False
                    Search_Command.Enabled = False
                    Ok_Command.Enabled = False
                    Cancel_Command.Enabled = False
                    Print_Command.Enabled = False
                    PrintView_Command.Enabled = False
                    SaveToFile_Command.Enabled = False
                    Paste_Command.Enabled = False
                    Close_Command.Enabled = False
                End If

                ' Other state values fall through all four blocks, so the buttons keep their
                ' previous settings while the new state is still stored.
                _CommandHolder.SmoothImages = False
                Navigator.Enabled = True
                _NavigatorState = Value 'Handling Properties
            End If
            ' Shows the active child's caption; this runs in both branches, including for
            ' SimpleForm.
            ActiveChildForm_Command.Text = _WhichForm.Text
        End Set
    End Property

#End Region

#Region " Functions, Methods "

    ''' <summary>
    ''' Stores the result in DataSourceIsEmpty and returns the same value; the caller here uses only
    ''' the field.
    ''' </summary>
    Private Function CheckDataSource() As Boolean
        ' AndAlso keeps Count from being read when the view has no table; no table or 0 rows both
        ' count as empty.
        If Not IsNothing(_WhichForm.ParentView.Table) AndAlso _WhichForm.ParentView.Count > 0 Then
            DataSourceIsEmpty = False
            Return DataSourceIsEmpty
        Else
            DataSourceIsEmpty = True
            Return DataSourceIsEmpty
        End If
    End Function

#End Region

#Region " Form Events "

    ''' <summary>
    ''' Keys pressed on the main window go through the same shortcut handling as the children's.
    ''' </summary>
    Private Sub Main_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        CheckShortCut(Me, e)
    End Sub

    ''' <summary>
    ''' Set on the first Closing so that the nested close raised by Application.Exit returns at
    ''' once.
    ''' </summary>
    Private Exiting As Boolean

    ''' <summary>The screens in the order they were active, the active one last.</summary>
    Private ReadOnly ActiveOrder As New ArrayList

    ''' <summary>
    ''' Mono raises no Activated for a maximized child that comes back: the active child is set here too. Closing the active
    ''' screen, Mono brings up another one than the screen active before it (the first opened): that one comes back.
    ''' </summary>
    Protected Overrides Sub OnMdiChildActivate(ByVal e As System.EventArgs)
        ' The base call comes first so ActiveMdiChild already names the newly activated child.
        MyBase.OnMdiChildActivate(e)
        ' Hidden children, such as a calling form hidden by FormBirth, and non-DataForm children
        ' are ignored.
        If TypeOf ActiveMdiChild Is DataForm AndAlso ActiveMdiChild.Visible Then
            ' The correction runs only for a child activated before, and only when the last active
            ' screen is no longer visible.
            If ActiveOrder.Contains(ActiveMdiChild) AndAlso Not CType(ActiveOrder(ActiveOrder.Count - 1), Form).Visible Then
                ' Walks back from the second-to-last entry to the most recently active screen that
                ' is still visible. Example: order A, B, C with C hidden and A activated: i = 1
                ' finds B visible and not A, so B is activated; A is moved to the end first,
                ' giving B, C, A, and B's later activation makes it C, A, B.
                For i As Integer = ActiveOrder.Count - 2 To 0 Step -1
                    Dim Back As Form = CType(ActiveOrder(i), Form)
                    If Back.Visible Then
                        ' BeginInvoke defers the activation until this handler has finished,
                        ' rather than raising a nested activation inside it.
                        If Back IsNot ActiveMdiChild Then BeginInvoke(New MethodInvoker(AddressOf Back.Activate))
                        Exit For
                    End If
                Next
            End If
            ' Setting WhichForm updates the toolbar, which covers the case where Activated is not
            ' raised.
            WhichForm = ActiveMdiChild
            ' Remove then Add moves the child to the end, so each form appears once and the list
            ' stays ordered by last activation.
            ActiveOrder.Remove(ActiveMdiChild)
            ActiveOrder.Add(ActiveMdiChild)
        End If
    End Sub

    Private Sub MainForm_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Mono's Application.Exit closes this window again, which would call it once more
        If Exiting Then Exit Sub
        ' The flag is set before Application.Exit, because the nested Closing arrives during that
        ' call.
        Exiting = True
        Application.Exit()
    End Sub

#End Region

#Region " Interactive Methods "

    ''' <summary>
    ''' WhichForm is taken as Object, so FormType, CallForm and the other members are resolved at
    ''' run time on whatever form is passed.
    ''' </summary>
    Public Sub FormBirth(ByVal WhichForm As Object, ByVal CallForm As DataForm)
        Try
            Cursor = Cursors.WaitCursor
            Dim AllowToOpen As Integer
            ' MdiChildren counts only children already attached; the new form joins when the
            ' WhichForm setter below sets its MdiParent. Example: limit 3 with 3 open gives
            ' AllowToOpen 0.
            If MultiFormHandling <> 0 AndAlso Me.MdiChildren.Length >= _MultiFormHandling Then
                AllowToOpen = 0
            Else
                AllowToOpen = 1
            End If
            ' Insert, show, sub, print and search-result forms open even when the limit is
            ' reached; any other form over the limit is closed without being shown.
            If AllowToOpen Or (WhichForm.FormType = Enums.FormTypes.InsertForm) Or _
                              (WhichForm.FormType = Enums.FormTypes.ShowForm) Or _
                              (WhichForm.FormType = Enums.FormTypes.SubForm) Or _
                              (WhichForm.GetType.Name = "SearchResultForm") Or _
                              (WhichForm.FormType = Enums.FormTypes.PrintForm) Then
                ' A calling form is hidden while the new one is open, and its Pasted becomes the
                ' new form's CallForm handler unless the new form already has one.
                If Not IsNothing(CallForm) Then
                    If IsNothing(WhichForm.CallForm) Then WhichForm.CallForm = New DataForm.InsertEventHandler(AddressOf CallForm.Pasted)
                    CallForm.Hide()
                End If
                WhichForm.StartPosition = FormStartPosition.CenterScreen
                ' Centered by default; when several windows can be open (some children exist and
                ' there is no limit, or the limit is above 1) the form takes the caller's
                ' position, or the system default position if there is no caller. A limit of 1
                ' always centers.
                If ((Me.MdiChildren.Length > 0) And (_MultiFormHandling = 0)) Or _MultiFormHandling > 1 Then
                    If CallForm Is Nothing Then
                        WhichForm.StartPosition = FormStartPosition.WindowsDefaultLocation
                    Else
                        WhichForm.StartPosition = CallForm.StartPosition
                    End If
                End If
                ' Me is needed because the parameter hides the property; the form is set up and
                ' attached before Show.
                Me.WhichForm = WhichForm
                _WhichForm.Show()
            Else
                ' Closing the refused form releases it, so the caller gets no open window back.
                WhichForm.Close()
            End If
        Finally
            ' Finally restores the cursor even when opening throws.
            Cursor = Cursors.Arrow
        End Try
    End Sub

    ''' <summary>
    ''' If the dying form is the active one, the toolbar is disabled through the WhichForm setter.
    ''' </summary>
    Public Sub FormDeath(ByVal WhichForm As DataForm)
        If _WhichForm Is WhichForm Then Me.WhichForm = Nothing
        ' Removed so that OnMdiChildActivate can never choose a closed form as the one to bring
        ' back.
        ActiveOrder.Remove(WhichForm)
    End Sub

    Public Sub CloseAllChildForm()
        Dim CF As Object
        For Each CF In Me.MdiChildren
            CF.Close()
        Next
        ' Disables the toolbar whether or not any child was open.
        Call Navigator_Disabled()
    End Sub

    ''' <summary>
    ''' Greys out the whole toolbar but leaves every button Enabled, so the next NavigatorState sets
    ''' them all from scratch.
    ''' </summary>
    Public Sub Navigator_Disabled()
        _CommandHolder.SmoothImages = True
        Navigator.Enabled = False
        Search_Command.Visible = True
        Zoom_ContextMenu.Visible = False
        Top_Command.Enabled = True
        Up_Command.Enabled = True
        Down_Command.Enabled = True
        Bottom_Command.Enabled = True
        AddNew_Command.Enabled = True
        Modify_Command.Enabled = True
        Delete_Command.Enabled = True
        Search_Command.Enabled = True
        Ok_Command.Enabled = True
        Cancel_Command.Enabled = True
        Print_Command.Enabled = True
        PrintView_Command.Enabled = True
        SaveToFile_Command.Enabled = True
        Paste_Command.Enabled = True
        Close_Command.Enabled = True
        ActiveChildForm_Command.Text = ""
    End Sub

    ''' <summary>
    ''' All shortcuts work only while the toolbar is enabled, and each one tests its BTN control
    ''' before calling the matching click handler with Me and Nothing.
    ''' </summary>
    Protected Friend Sub CheckShortCut(ByVal Sender As Object, ByVal ShortCut As KeyEventArgs)
        If Navigator.Enabled Then
            ' Escape cancels a pending edit or search, or closes the screen if nothing can be
            ' cancelled.
            If ShortCut.KeyCode = Keys.Escape Then
                If CancelBTN.Enabled Then
                    Call Cancel_Command_Click(Me, Nothing)
                ElseIf CloseBTN.Enabled Then
                    Call Close_Command_Click(Me, Nothing)
                End If
            End If
            If ShortCut.Control Then
                Select Case ShortCut.KeyCode
                    Case Keys.F
                        If AddNewBTN.Enabled Then Call AddNew_Command_Click(Me, Nothing)
                    Case Keys.M
                        If ModifyBTN.Enabled Then Call Modify_Command_Click(Me, Nothing)
                    Case Keys.T
                        If DeleteBTN.Enabled Then Call Delete_Command_Click(Me, Nothing)
                    Case Keys.S
                        If OkBTN.Enabled Then Call Ok_Command_Click(Me, Nothing)
                    Case Keys.O
                        If CancelBTN.Enabled Then Call Cancel_Command_Click(Me, Nothing)
                    Case Keys.K
                        If SearchBTN.Enabled Then Call Search_Command_Click(Me, Nothing)
                    Case Keys.N
                        If PrintBTN.Enabled Then Call Print_Command_Click(Me, Nothing)
                    Case Keys.X
                        If CloseBTN.Enabled Then Call Close_Command_Click(Me, Nothing)
                    Case Keys.B
                        If PasteBTN.Enabled Then Call Paste_Command_Click(Me, Nothing)
                End Select
            End If
            ' Page and Home/End keys need no Ctrl; Home and End also require their buttons to be
            ' visible.
            Select Case ShortCut.KeyCode
                Case Keys.Home
                    If TopBTN.Enabled And TopBTN.Visible Then Call Top_Command_Click(Me, Nothing)
                Case Keys.PageUp
                    If UpBTN.Enabled Then Call Up_Command_Click(Me, Nothing)
                Case Keys.PageDown
                    If DownBTN.Enabled Then Call Down_Command_Click(Me, Nothing)
                Case Keys.End
                    If BottomBTN.Enabled And BottomBTN.Visible Then Call Bottom_Command_Click(Me, Nothing)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The toolbar starts disabled until a child becomes active.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Navigator_Disabled()
    End Sub

#End Region

#Region " Navigator Events "

    Private Sub Top_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Top_Command.Click
        ' On a print form the four move buttons page the report viewer instead. Such a form must
        ' be an daldelorPrintView, or the CType throws InvalidCastException.
        If WhichForm.FormType = Enums.FormTypes.PrintForm Then
            CType(WhichForm, daldelorPrintView).ReportViewer.ShowFirstPage()
        Else
            ' Every other form type sends a Move event; the child's NavigatorEvents does the
            ' actual moving.
            Me.e.NavigatorButton = Enums.NavigatorButtons.TopBTN
            Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Move
            _WhichForm.NavigatorEvents(Me.e)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as Top: previous report page on a print form, otherwise an Up move.
    ''' </summary>
    Private Sub Up_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Up_Command.Click
        If WhichForm.FormType = Enums.FormTypes.PrintForm Then
            CType(WhichForm, daldelorPrintView).ReportViewer.ShowPreviousPage()
        Else
            Me.e.NavigatorButton = Enums.NavigatorButtons.UpBTN
            Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Move
            _WhichForm.NavigatorEvents(Me.e)
        End If
    End Sub

    ''' <summary>
    ''' Next report page on a print form, otherwise a Down move.
    ''' </summary>
    Private Sub Down_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Down_Command.Click
        If WhichForm.FormType = Enums.FormTypes.PrintForm Then
            CType(WhichForm, daldelorPrintView).ReportViewer.ShowNextPage()
        Else
            Me.e.NavigatorButton = Enums.NavigatorButtons.DownBTN
            Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Move
            _WhichForm.NavigatorEvents(Me.e)
        End If
    End Sub

    ''' <summary>
    ''' Last report page on a print form, otherwise a Bottom move.
    ''' </summary>
    Private Sub Bottom_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Bottom_Command.Click
        If WhichForm.FormType = Enums.FormTypes.PrintForm Then
            CType(WhichForm, daldelorPrintView).ReportViewer.ShowLastPage()
        Else
            Me.e.NavigatorButton = Enums.NavigatorButtons.BottomBTN
            Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Move
            _WhichForm.NavigatorEvents(Me.e)
        End If
    End Sub

    ''' <summary>
    ''' Starts a search on the child, then gives it focus so it can take input.
    ''' </summary>
    Private Sub Search_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Search_Command.Click
        Me.e.NavigatorButton = Enums.NavigatorButtons.SearchBTN
        Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Search
        _WhichForm.NavigatorEvents(Me.e)
        _WhichForm.Focus()
    End Sub

    ''' <summary>
    ''' AddNew, Modify and Delete are all sent as Edit events, told apart by the button.
    ''' </summary>
    Private Sub AddNew_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles AddNew_Command.Click
        Me.e.NavigatorButton = Enums.NavigatorButtons.AddNewBTN
        Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Edit
        _WhichForm.NavigatorEvents(Me.e)
        _WhichForm.Focus()
    End Sub

    Private Sub Modify_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Modify_Command.Click
        Me.e.NavigatorButton = Enums.NavigatorButtons.ModifyBTN
        Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Edit
        _WhichForm.NavigatorEvents(Me.e)
        _WhichForm.Focus()
    End Sub

    ''' <summary>
    ''' Unlike AddNew and Modify, focus is not moved back to the child here.
    ''' </summary>
    Private Sub Delete_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Delete_Command.Click
        Me.e.NavigatorButton = Enums.NavigatorButtons.DeleteBTN
        Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Edit
        _WhichForm.NavigatorEvents(Me.e)
    End Sub

    ''' <summary>
    ''' Ok saves during AddNew or Modify and runs the search during Search; in any other state it
    ''' does nothing.
    ''' </summary>
    Private Sub Ok_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Ok_Command.Click
        If _WhichForm.FormState = Enums.FormStates.AddNew Or _WhichForm.FormState = Enums.FormStates.Modify Then
            Me.e.NavigatorButton = Enums.NavigatorButtons.SaveBTN
            Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Edit
            _WhichForm.NavigatorEvents(Me.e)
        End If
        ' FormState is read again after the save call, so both events are sent only if the save
        ' left the child in Search.
        If _WhichForm.FormState = Enums.FormStates.Search Then
            Me.e.NavigatorButton = Enums.NavigatorButtons.SeekBTN
            Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Search
            _WhichForm.NavigatorEvents(Me.e)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Ok: drops the edit in AddNew or Modify, ends the search in Search.
    ''' </summary>
    Private Sub Cancel_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Cancel_Command.Click
        If _WhichForm.FormState = Enums.FormStates.AddNew Or _WhichForm.FormState = Enums.FormStates.Modify Then
            Me.e.NavigatorButton = Enums.NavigatorButtons.CancelSaveBTN
            Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Edit
            _WhichForm.NavigatorEvents(Me.e)
        End If
        If _WhichForm.FormState = Enums.FormStates.Search Then
            Me.e.NavigatorButton = Enums.NavigatorButtons.CancelSearchBTN
            Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Search
            _WhichForm.NavigatorEvents(Me.e)
        End If
    End Sub

    ''' <summary>
    ''' Paste goes out as a Close-type event with the Insert button.
    ''' </summary>
    Private Sub Paste_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Paste_Command.Click
        Me.e.NavigatorButton = Enums.NavigatorButtons.InsertBTN
        Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Close
        _WhichForm.NavigatorEvents(Me.e)
    End Sub

    ''' <summary>
    ''' The three print buttons share the Print event type and differ only by button.
    ''' </summary>
    Private Sub Print_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Print_Command.Click
        Me.e.NavigatorButton = Enums.NavigatorButtons.PrintToPrinterBTN
        Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Print
        _WhichForm.NavigatorEvents(Me.e)
    End Sub

    Private Sub PrintView_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles PrintView_Command.Click
        Me.e.NavigatorButton = Enums.NavigatorButtons.PrintViewBTN
        Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Print
        _WhichForm.NavigatorEvents(Me.e)
    End Sub

    Private Sub SaveToFileCommand_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles SaveToFile_Command.Click
        Me.e.NavigatorButton = Enums.NavigatorButtons.PrintToFileBTN
        Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Print
        _WhichForm.NavigatorEvents(Me.e)
    End Sub

    ''' <summary>
    ''' Closing is left to the child; FormDeath is where this window forgets it.
    ''' </summary>
    Private Sub Close_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Close_Command.Click
        Me.e.NavigatorButton = Enums.NavigatorButtons.CloseBTN
        Me.e.NavigatorEventType = Enums.NavigatorEventTypes.Close
        _WhichForm.NavigatorEvents(Me.e)
    End Sub

    ''' <summary>
    ''' The zoom commands pass their factor straight to the child; their menu is shown only for
    ''' print forms.
    ''' </summary>
    Private Sub PageWith_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles PageWith_Command.Click
        WhichForm.SetZoomFactor(Enums.ZoomFactors.PageWith)
    End Sub

    Private Sub WholePage_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles WholePage_Command.Click
        WhichForm.SetZoomFactor(Enums.ZoomFactors.WholePage)
    End Sub

    Private Sub ZoomFactor400_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ZoomFactor400_Command.Click
        WhichForm.SetZoomFactor(Enums.ZoomFactors.Percent400)
    End Sub

    Private Sub ZoomFactor300_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ZoomFactor300_Command.Click
        WhichForm.SetZoomFactor(Enums.ZoomFactors.Percent300)
    End Sub

    Private Sub ZoomFactor200_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ZoomFactor200_Command.Click
        WhichForm.SetZoomFactor(Enums.ZoomFactors.Percent200)
    End Sub

    Private Sub ZoomFactor150_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ZoomFactor150_Command.Click
        WhichForm.SetZoomFactor(Enums.ZoomFactors.Percent150)
    End Sub

    Private Sub ZoomFactor100_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ZoomFactor100_Command.Click
        WhichForm.SetZoomFactor(Enums.ZoomFactors.Percent100)
    End Sub

    Private Sub ZoomFactor75_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ZoomFactor75_Command.Click
        WhichForm.SetZoomFactor(Enums.ZoomFactors.Percent75)
    End Sub

    Private Sub ZoomFactor50_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ZoomFactor50_Command.Click
        WhichForm.SetZoomFactor(Enums.ZoomFactors.Percent50)
    End Sub

    Private Sub ZoomFactor25_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ZoomFactor25_Command.Click
        WhichForm.SetZoomFactor(Enums.ZoomFactors.Percent25)
    End Sub

#End Region

End Class
