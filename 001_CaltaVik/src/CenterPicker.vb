Public Class CenterPicker

    ''' <summary>
    ''' InitializeComponent docks the checklist to fill the control; one click toggles a box.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

End Class
