Partial Public Class daldelorTransportLine
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' This overload forwards the form type to CaltaVik.DataForm. Like the parameterless
    ''' constructor, it must call InitializeComponent, or every control field below stays Nothing.
    ''' </summary>
    Public Sub New(ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(0, FormType)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, and other managed objects
        ' must not be touched then. So the component container is only released on an explicit
        ' Dispose.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base class is always told to dispose, even when there is no component container, so
        ' its own resources are still released.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
