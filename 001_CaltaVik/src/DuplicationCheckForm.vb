' Shows the caller's table in two filtered views, with rows of nonzero ID as found matches and the
' ID 0 row as the record being entered, and reports the user's choice through DialogResult. Ignore
' means save anyway, Cancel means close without saving, and OK means a match was picked.
Imports CaltaVik.Enums

Partial Public Class DuplicationCheckForm

    ' Adatok / konstruktorok
    Private DsFrm As New DataSet()
    Private SqlCmd As New SqlClient.SqlCommand()
    Private SqlDat As New SqlClient.SqlDataAdapter()
    Private Table As System.Data.DataTable
    Private Callform As DataForm

    ''' <summary>
    ''' The caller is expected to hold the new record in Table with ID 0, since Load splits the
    ''' table on that value.
    ''' </summary>
    Public Sub New(ByVal Callform As DataForm, ByVal Table As DataTable)
        MyBase.New()

        ' This call is required by the Win Form Designer.
        Me.Table = Table
        Me.Callform = Callform
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub DuplicationCheckForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MatchesView.Table = Me.Table
        Me.MatchesView.RowFilter = "ID <> 0"
        Me.MatshesStyle.RowHeaderWidth = 15
        Me.CurrentView.Table = Me.Table
        Me.CurrentView.RowFilter = "ID = 0"
        Me.CurrentStyle.RowHeaderWidth = 15
        ' Any other caller type name keeps the designer's title and captions.
        Select Case Me.Callform.GetType().Name
            Case "daldelorClient"
                Me.Text = "Vevőtörzs - Duplikáció ellenőrzés"
                Me.MatchesGrid.CaptionText = "Talált vevők:"
                Me.CurrentGrid.CaptionText = "Rögzítendő vevő:"
            Case "daldelorPassenger"
                Me.Text = "Utastörzs - Duplikáció ellenőrzés"
                Me.MatchesGrid.CaptionText = "Talált utasok:"
                Me.CurrentGrid.CaptionText = "Rögzítendő utas:"
        End Select
    End Sub

    Private Sub SaveBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveBTN.Click
        'bezárás mentéssel
        Me.DialogResult = DialogResult.Ignore
    End Sub

    Private Sub CancelBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        'Bezárás mentés nélkül
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub ChooseBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChooseBTN.Click
        Me.Callform.FormState = Enums.FormStates.Browse
        ' BindingContext Position is the selected row's index within the filtered matches view, so
        ' the ID comes from the highlighted match.
        Me.Callform.ID = CInt(Me.MatchesView(Me.BindingContext(Me.MatchesView).Position)("ID"))
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
