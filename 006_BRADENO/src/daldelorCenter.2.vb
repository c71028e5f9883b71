Partial Public Class daldelorCenter
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' InitializeComponent has to run first: the WithEvents controls stay Nothing until it creates
    ''' them, and touching one earlier throws a NullReferenceException.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True. When this runs from the
        ' finalizer (disposing False), those objects may already have been finalized, so they must
        ' not be touched.
        If disposing Then
            ' The components container may be Nothing, so it is checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base class always gets the call, whatever disposing is. It comes last so the base
        ' class can release its own resources after this form's components are gone.
        MyBase.Dispose(disposing)
    End Sub

End Class
