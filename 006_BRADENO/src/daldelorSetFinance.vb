Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.data.sqlclient

Partial Public Class daldelorSetFinance
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The controls declared below stay Nothing until InitializeComponent runs, so any setup that
    ''' touches them has to come after that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is True, the call came from Dispose rather than the finalizer, so it is
        ' only then that other managed objects may be released.
        If disposing Then
            ' The components container is created only when the designer adds a component that
            ' needs it, so it can be Nothing here.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base class runs on both paths so that it releases its own resources whether or not
        ' disposing is True.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
