Imports CaltaVik.Functions
Imports CaltaVik.Globals
Imports CaltaVik.Enums
Imports CaltaVik.EventArgs
Imports CaltaVik.CustomException
Imports C1.Win.C1Input

Public Class daldelorReservationStornoOption
    Inherits CaltaVik.DataForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ' InitializeDataForm -----------------------------------------------------

    ' Leírás  :Az állapotgép inicializálását végző rutin, az osztályszintű
    '          konstansokat állítja be.

    Private Sub daldelorReservationStornoOption__InitializeDataForm() Handles Me._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        ' Mono: the read-only grid, moved to row 1 as tiers come to its empty list (read here, or the first one
        ' saved), fails before it has the row and keeps to row 1 (a click on row 2 edited row 1); it is unbound
        ' meanwhile.
        Grid.DataSource = Nothing
        SetParentDataSource(ReservationStornooptionDA, "resstopt_From", "")
        ' Mono: a grid on the record's own list follows its AddNew to a row it hasn't drawn (and an empty one
        ' edits a cell it hasn't got on the focus), so it shows the tiers through a view of its own that adds none.
        ' The first handler runs before the grid's list manager hears of a change, the second after it.
        Dim Tiers As New DataView(ParentView.Table, "", ParentView.Sort, DataViewRowState.CurrentRows) With {.AllowNew = False}
        AddHandler Tiers.ListChanged, AddressOf Tiers_Coming
        Grid.DataSource = Tiers
        AddHandler Tiers.ListChanged, AddressOf Tiers_Come
        TiersShown = Tiers.Count
    End Sub

    Private TiersShown As Integer

    Private Sub Tiers_Coming(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If TiersShown = 0 AndAlso CType(sender, DataView).Count > 0 Then Grid.DataSource = Nothing
    End Sub

    Private Sub Tiers_Come(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        TiersShown = CType(sender, DataView).Count
        ' A deleted last tier leaves Mono's grid on it, past its rows, and the next move fails: it is bound again.
        If Not IsNothing(Grid.DataSource) AndAlso Grid.CurrentRowIndex >= TiersShown Then Grid.DataSource = Nothing
        If IsNothing(Grid.DataSource) Then Grid.DataSource = sender
    End Sub


#Region " Controls " 

    Private Sub ServicePriceGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid.CurrentCellChanged
        ' Unselects every row and then reselects only the current one, so a single row stays
        ' highlighted.
        If Me.ParentTableCM.Count > 0 Then
            Dim i As Int16
            For i = 0 To Me.ParentTableCM.Count - 1
                Grid.UnSelect(i)
            Next
            Grid.Select(Grid.CurrentRowIndex)
            ' Column 0 is the zero-width resstopt_UniId column, so the cursor sits on the hidden
            ' key.
            Grid.CurrentCell = New DataGridCell(Grid.CurrentRowIndex, 0)
            If FormState = FormStates.Browse Then ParentTableCM.Position = Grid.CurrentRowIndex
        End If
    End Sub

#End Region

    Private Sub daldelorReservationStornoOption__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        e.ConfirmMessage = GetMessage(292)
    End Sub

    Private Sub daldelorReservationStornoOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ha tartomány van a tábláz;atban akkor az elején az elsö adatra állunk rá
        If Me.ParentTableCM.Count > 0 Then
            ' Skipped on an empty table, since there is no row 0 to select.
            Grid.Select(0)
            Grid.CurrentCell = New DataGridCell(Grid.CurrentRowIndex, 0)
        End If
    End Sub

    Private Sub daldelorReservationStornoOption__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        ' A tier needs both of its bounds (the errors are cleared on cancel and state change).
        For Each Bound As C1TextBox In New C1TextBox() {resstopt_From, resstopt_To}
            If IsDBNull(ParentTableCM.Current.Item(Bound.Name)) Then
                Me.ErrorProvider.SetError(Bound, "Adja meg a sáv határát.")
                e.Cancel = True
            Else
                Me.ErrorProvider.SetError(Bound, "")
            End If
        Next

    End Sub

    Private Sub daldelorReservationStornoOption__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        Select Case e.FormState
            Case FormStates.EditNew, FormStates.Edit
                resstopt_From.Focus()
            Case FormStates.Undefined
                Me.ErrorProvider.SetError(resstopt_From, "")
                Me.ErrorProvider.SetError(resstopt_To, "")
            Case FormStates.Browse
                ' Mono's grid keeps its row while the sort moves the tier saved (or the new one comes): it marks the tier shown.
                If Grid.CurrentRowIndex <> ParentTableCM.Position Then Grid.CurrentRowIndex = ParentTableCM.Position
        End Select
    End Sub

    Private Sub daldelorReservationStornoOption__Cancel() Handles Me._Cancel
        ' Clears the error icons on both range fields so marks from an abandoned edit do not
        ' remain.
        Me.ErrorProvider.SetError(resstopt_From, "")
        Me.ErrorProvider.SetError(resstopt_To, "")
    End Sub

    Private Sub resstopt_Percent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles resstopt_Percent.Leave
        ' Copies the spinner's value into the current row when focus leaves it, so the row holds
        ' the shown percentage before a save. Under Mono the Value may not hold the typed text yet: it
        ' takes it first, within the spinner's bounds.
        If IsNumeric(resstopt_Percent.Text) Then resstopt_Percent.Value = Math.Min(Math.Max(CDec(resstopt_Percent.Text), resstopt_Percent.Minimum), resstopt_Percent.Maximum)
        ParentTableCM.Current.Item("resstopt_Percent") = resstopt_Percent.Value
    End Sub

End Class
