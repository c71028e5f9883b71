Imports CaltaVik.DataStruct
Imports CaltaVik.Functions
Imports CaltaVik.DatabaseFunctions

Partial Public Class daldelorFapadTicket
    Inherits CaltaVik.DataForm

#Region "DataMember"
    ''' <summary>
    ''' Holds state on a stack, so values pushed here come back in reverse order; each push needs a
    ''' matching pop.
    ''' </summary>
    Private FormStateStack As New System.Collections.Stack
    Private _EventHandlingActive As Boolean = False
    Dim inGenerateSupplier As Boolean = False
#End Region

#Region "Constructor"

    ''' <summary>
    ''' The designer needs InitializeComponent to run before any control is touched.
    ''' </summary>
    Public Sub New(ByVal ft As CaltaVik.Enums.FormTypes)
        MyBase.New(0, ft)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Runs after InitializeComponent so the combo boxes it sets up already exist; called
        ' earlier, they would still be Nothing.
        InitializeManualCombos()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

#End Region

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Only a call with disposing set to True releases the designer components. MyBase.Dispose runs
    ''' on every call, even when components is Nothing.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components stays Nothing when the designer added no components, so this check avoids
            ' a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)

    End Sub

End Class
