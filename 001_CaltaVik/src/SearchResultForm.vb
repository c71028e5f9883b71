Public NotInheritable Class SearchResultForm
    Inherits CaltaVik.DataForm

#Region " VarsAndConsts"

    Private ParentDataForm As DataForm
    Private ParentTable As DataTable
    Private DataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Private CurrentRow As Integer = -1
    Private ParentDataFormType As CaltaVik.Enums.FormTypes

#End Region

#Region " Win. Form Designer"

    Public Sub New(ByVal ParentDataForm As DataForm)
        MyBase.New()

        Me.ParentDataForm = ParentDataForm
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region

#Region "Form Processing"
    Private Sub SearchResult__InitializeDataForm() Handles Me._InitializeDataForm
        Me.SetNaviButtons(True, False, False, False, False, False, True)
        ' Under Mono the grid takes the hits only once their column styles are set (Load).
        SearchResultGrid.DataSource = Nothing
        ' The list sorts its own copy of the hits: a sorted view of the form's table kept its index over the
        ' columns that the next search clears, and that search's fill failed (an error report, and a list whose
        ' grid had fewer rows than its view: IndexOutOfRange once activated again).
        ParentView.Table = ParentDataForm.SearchResult.Copy()
        ParentView.Sort = ParentDataForm.ParentTableSort
    End Sub

    Private Sub SearchResult_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ParentDataFormType = ParentDataForm.FormType
        ' The parent runs in show mode while this list is open; its own mode is saved above and
        ' restored on closing.
        ParentDataForm.FormType = CaltaVik.Enums.FormTypes.ShowForm
        Me.StatusBar.Panels(0).Text = ParentDataForm.Text & " (" & ParentDataForm.SearchResult.Rows.Count.ToString & ")"
        Me.SearchResultGrid.TableStyles.Clear()

        Dim DataGridTextBoxColumn As Object

        Dim DataGridTableStyle1 As New System.Windows.Forms.DataGridTableStyle
        With DataGridTableStyle1
            ' This must equal the result table's name, or the grid ignores this style.
            .MappingName = "Matches"
            .AllowSorting = False
            .RowHeadersVisible = True
            .RowHeaderWidth = 15
            .AlternatingBackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(255, Byte))
            .BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
            .ForeColor = System.Drawing.Color.Black
            .GridLineColor = System.Drawing.SystemColors.Control
            .HeaderBackColor = System.Drawing.SystemColors.Control
            .HeaderForeColor = System.Drawing.SystemColors.ControlText
            .LinkColor = System.Drawing.Color.FromArgb(CType(51, Byte), CType(94, Byte), CType(168, Byte))
            .SelectionBackColor = System.Drawing.Color.FromArgb(CType(51, Byte), CType(94, Byte), CType(168, Byte))
            .SelectionForeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))

            '-- Setting the Column Style
            Dim intColumn As Short
            ' ColumnName, ColumnCaption and ColumnLength are read as parallel arrays by the same
            ' index.
            For intColumn = 0 To ParentDataForm.ColumnName.Length - 1
                ' The column kind is read from the first match's value, so the result must hold at
                ' least one row; a null there gives a text column.
                If ParentDataForm.SearchResult.Rows(0).Item(ParentDataForm.ColumnName(intColumn)).GetType().Name = "Boolean" Then
                    DataGridTextBoxColumn = New System.Windows.Forms.DataGridBoolColumn
                Else
                    DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
                End If
                With DataGridTextBoxColumn
                    .HeaderText = ParentDataForm.ColumnCaption(intColumn)
                    .NullText = ""
                    .Width = ParentDataForm.ColumnLength(intColumn)
                    .MappingName = ParentDataForm.ColumnName(intColumn)
                End With

                .GridColumnStyles.Add(DataGridTextBoxColumn)
            Next
        End With
        Me.SearchResultGrid.TableStyles.Add(DataGridTableStyle1)
        SearchResultGrid.DataSource = ParentView
    End Sub

    Private Sub SearchResult_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Lets the parent know this list is gone.
        ParentDataForm.SearchResultFrm = Nothing
        ParentDataForm.FormType = ParentDataFormType
    End Sub

    Private Sub SearchResultGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchResultGrid.CurrentCellChanged
        If ParentDataForm.SearchResult.Rows.Count > 0 Then
            ' Selects the whole row and moves the current cell back to the first column.
            Me.SearchResultGrid.Select(SearchResultGrid.CurrentRowIndex)
            ' Mono: the grid ignores a current cell set while it sets one (its edit box would stay under the mouse and
            ' take a double-click's second click); it is set once the grid is done, so the edit box keeps to the key column.
            Me.BeginInvoke(New MethodInvoker(Sub() Me.SearchResultGrid.CurrentCell = New DataGridCell(SearchResultGrid.CurrentRowIndex, 0)))
        End If
        ' The parent is reloaded only when the row really changes; CurrentRow starts at -1 so the
        ' first selection always loads.
        If CurrentRow <> SearchResultGrid.CurrentRowIndex Then
            ' The grid shows the hits sorted (ParentView); the key column is found as for a single hit.
            ParentDataForm.ID = ParentView(SearchResultGrid.CurrentRowIndex).Item(ParentDataForm.KeyColumnOf(ParentView.Table))
            CurrentRow = SearchResultGrid.CurrentRowIndex
        End If
    End Sub

    Private Sub SearchResultGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchResultGrid.DoubleClick
        Me.Close()
    End Sub

#End Region

End Class
