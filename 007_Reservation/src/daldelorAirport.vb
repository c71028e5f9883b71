Public Class daldelorAirport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub daldelorAirport__InitializeDataForm() Handles MyBase._InitializeDataForm
        Dim SearchFields() As String = {"ID", "Légikikötő neve", "IATA"}
        Dim SearchColumns() As String = {"airport_UniId", "airport_Name", "airport_Code"}
        Dim SearchWidths() As Short = {0, 300, 100}
        InitSearch(SearchFields, SearchColumns, SearchWidths)

        SetNaviButtons(True, False, True, False, False, False, True)
        'Beállítás
        Me.AirportDA.SelectCommand.Parameters("@where").Value = ""

        ' Mono: the read-only grid, moved to row 1 as the airports come to its empty list, fails before it has the row:
        ' it showed none and kept to row 1; it is unbound while they are read (here and in the searches below).
        DataGrid1.DataSource = Nothing
        SetParentDataSource(Me.AirportDA, "airport_Name", "airport_SysActive=1")
        DataGrid1.DataSource = AirportView
        AddAssistantView("SELECT city_UniId, city_Name FROM istCity WHERE city_SysActive=1 ORDER BY city_Name", AirportDS1.istCity, "--- Üres ---", 1)
    End Sub

    Private Sub daldelorAirport__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Select Case FormState
            Case CaltaVik.Enums.FormStates.vfBrowse
                DataGrid1.ReadOnly = True
        End Select
    End Sub

    Private Sub daldelorAirport__Modify() Handles MyBase._Modify
        DataGrid1.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Mono: a tick stays in the grid's tick column until its cell is left; the save takes it into the row, Mégse drops it.
    ''' </summary>
    Private Sub daldelorAirport__BeforeSaveing(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._BeforeSaveing
        EndGridEdit(False)
    End Sub

    Private Sub daldelorAirport__Cancel() Handles MyBase._Cancel
        EndGridEdit(True)
    End Sub

    Private Sub EndGridEdit(ByVal Abort As Boolean)
        If DataGrid1.CurrentRowIndex < 0 OrElse DataGrid1.CurrentRowIndex >= AirportView.Count Then Exit Sub
        DataGrid1.EndEdit(DataGridTableStyle1.GridColumnStyles(DataGrid1.CurrentCell.ColumnNumber), DataGrid1.CurrentRowIndex, Abort)
        If Abort Then BindingContext(AirportView).CancelCurrentEdit() Else BindingContext(AirportView).EndCurrentEdit()
    End Sub

    Private Sub c_airport_Code_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_airport_Code.TextChanged
        DataGrid1.DataSource = Nothing
        AirportDS1.istAirport.Rows.Clear()
        Me.AirportDA.SelectCommand.Parameters("@where").Value = "airport_Code LIKE '" + c_airport_Code.Text.Replace("'", "''") + "%' AND "
        Me.AirportDA.Fill(AirportDS1.istAirport)
        DataGrid1.DataSource = AirportView
        ParentTableCM.ResumeBinding()
    End Sub


    Private Sub c_airport_Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_airport_Name.TextChanged
        DataGrid1.DataSource = Nothing
        AirportDS1.istAirport.Rows.Clear()
        Me.AirportDA.SelectCommand.Parameters("@where").Value = "airport_Name LIKE '%" + c_airport_Name.Text.Replace("'", "''") + "%' AND "
        Me.AirportDA.Fill(AirportDS1.istAirport)
        DataGrid1.DataSource = AirportView
        ParentTableCM.ResumeBinding()
    End Sub

End Class
