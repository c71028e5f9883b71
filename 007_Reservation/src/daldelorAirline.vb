Public Class daldelorAirline

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Sub New(ByVal _id As Integer, ByVal formtype As CaltaVik.Enums.FormTypes)
        MyBase.New(_id, formtype)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub daldelorAirline__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, False, True, False, True, False, True)
        ' Loads through AirlineDA with the filter airline_SysActive=1, so inactive airlines are
        ' left out of the list.
        SetParentDataSource(Me.AirlineDA, "airline_Name", "airline_SysActive=1")
    End Sub

End Class
