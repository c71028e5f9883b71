Public Class StatusWindow
    Inherits CaltaVik.AbstractForm

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Borderless status splash; all layout is set in InitializeComponent.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

End Class
