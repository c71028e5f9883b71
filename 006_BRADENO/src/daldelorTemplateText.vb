Public Class daldelorTemplateText
    Inherits CaltaVik.DataForm

    Public Sub New()
        ' Runs before InitializeComponent, which uses the inherited ParentView and Connection.
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub daldelorTemplateText__InitializeDataForm() Handles MyBase._InitializeDataForm
        ' Mono: the read-only grid, moved to row 1 as the texts come to its empty list, fails before it has the row and
        ' keeps to row 1 (a click on another text edited the first); it is unbound while they are read.
        dgTemplateText.DataSource = Nothing
        SetParentDataSource(TemplateTextDA, "templtext_Name", "")
        dgTemplateText.DataSource = ParentView
        SetNaviButtons(True, False, True, False, False, False, True)
    End Sub

End Class
