Imports System.Data.SqlClient

''' <summary>
''' Travel vouchers (Utazási utalvány): each voucher issue (istToken) with its numbered vouchers
''' (istTokenDetail: number, code, value, validity, status). New vouchers belong to the client
''' office. Vouchers paid in or invoiced are handled by the finance screens.
''' </summary>
Public Class daldelorToken
    Inherits CaltaVik.DataForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>One voucher issue by its id, as the voucher list opens a voucher's issue.</summary>
    Public Sub New(ByVal token_UniId As Integer, ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(token_UniId, FormType)
        InitializeComponent()
    End Sub

    Private Sub daldelorToken__InitializeDataForm() Handles MyBase._InitializeDataForm
        Me.SetNaviButtons(True, True, True, False, False, False, True)
        AddHandler Me.TokenDS1.istTokenDetail.TableClearing, AddressOf TokenDetail_Reading
        AddHandler Me.TokenDS1.istTokenDetail.RowChanging, AddressOf TokenDetail_Reading
        Me.AddAssistantView("SELECT tokenstat_UniId, tokenstat_Name FROM istTokenStatus ORDER BY tokenstat_UniId", Me.TokenDS1.istTokenStatus, "", -1)
        ' Mono: the Állapot column's list, given the status table while it was still empty, kept none of its rows (the screen
        ' opened again: its drop-down was empty and did not open); it is given the filled table again.
        Me.c_Status.DataSource = Nothing
        Me.c_Status.DataSource = Me.TokenDS1.istTokenStatus
        Me.c_Status.DisplayMember = "tokenstat_Name"
        Me.SetParentDataSource(Me.TokenDA, "token_Name", "")
        Me.AddChildDataSource(Me.TokenDS1.istTokenDetail, Me.TokenDetailDA, "token_UniId", "tokendet_token_UniId", True)
    End Sub

    Private Sub daldelorToken__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Dim editing As Boolean = (Me.FormState = CaltaVik.Enums.FormStates.AddNew Or Me.FormState = CaltaVik.Enums.FormStates.Modify)
        Me.DetailGrid.ReadOnly = Not editing
        ' Mono: a read-only grid over an empty list that takes new rows fails in Edit as it gets the focus (Tab or a
        ' click ended the program); its list takes them only while it is editable.
        Me.TokenDS1.istTokenDetail.DefaultView.AllowNew = editing
        Me.ListBox1.Enabled = Not editing
        ' A new voucher is issued by the client office, valid for a year, in the first status: these are its columns' default
        ' values, so that a line given nothing more (nothing typed into it) is not saved.
        With Me.TokenDS1.istTokenDetail.Columns
            .Item("tokendet_office_TechId").DefaultValue = daldelorMain.OfficeTechID_Client
            .Item("tokendet_Price").DefaultValue = 0D
            .Item("tokendet_Sheet").DefaultValue = 1
            .Item("tokendet_Validity").DefaultValue = Today.AddYears(1)
            If TokenDS1.istTokenStatus.Rows.Count > 0 Then .Item("tokendet_tokenstat_UniId").DefaultValue = TokenDS1.istTokenStatus.Rows(0)("tokenstat_UniId")
        End With
        BindDetails()
        ' The grid turned read-only over no lines while it has the focus hands it on, as it does when entered (Tab ended the program).
        If Me.DetailGrid.ContainsFocus Then PassEmptyGrid(Me.DetailGrid, Nothing)
    End Sub

    ''' <summary>
    ''' Mono: the bound grid fails in Edit (IndexOutOfRange) when vouchers are read into its list (the list moves to the
    ''' first before the grid has the row) and keeps to that row from then on. While it is read-only, only a reading
    ''' clears or adds its vouchers: it is unbound then, and bound again once they are there. Its new-row line comes and
    ''' goes only when it gets its list again, so it is bound again too when it turns editable or read-only.
    ''' </summary>
    Private Sub TokenDetail_Reading(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.DetailGrid.ReadOnly Then Me.DetailGrid.DataSource = Nothing
    End Sub

    Private Sub BindDetails() Handles MyBase._PositonChanged
        Me.DetailGrid.DataSource = Nothing
        Me.DetailGrid.DataSource = Me.TokenDS1.istTokenDetail
    End Sub

    ''' <summary>Mono begins a new row only when the cursor moves into the new-row line, which an empty grid starts on.</summary>
    Private Sub DetailGrid_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailGrid.Enter
        If Not Me.DetailGrid.ReadOnly AndAlso Me.BindingContext(Me.TokenDS1.istTokenDetail).Count = 0 Then Me.DetailGrid.CurrentCell = New DataGridCell(0, 0)
    End Sub

    ''' <summary>Each line keeps its own number (at Ok, Mono's edit box wrote line 2's into line 1, which was saved without its issue).</summary>
    Private Sub DetailGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailGrid.CurrentCellChanged
        PutBackEditBoxes(DetailGrid)
    End Sub

    Private Sub daldelorToken__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        If Trim(Me.token_Name.Text) = "" Then
            Me.ErrorProvider.SetError(Me.token_Name, "A megnevezés nem lehet üres!")
            e.Cancel = True
        Else
            Me.ErrorProvider.SetError(Me.token_Name, "")
        End If
    End Sub

End Class
