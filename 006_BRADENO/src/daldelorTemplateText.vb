Public Class daldelorTemplateText
    Inherits CaltaVik.DataForm

    Public Sub New()
        ' Runs before InitializeComponent, which uses the inherited ParentView and Connection.
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub daldelorTemplateText__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetParentDataSource(TemplateTextDA, "templtext_Name", "")
        SetNaviButtons(True, False, True, False, False, False, True)
    End Sub

End Class
