' Keeps a from/to date range on the MDI parent, filling the two date editors from it on load and
' saving their values back on close, then asks the inherited Control to close the status window;
' Option Strict Off is what lets the late-bound MdiParent properties compile.
Option Strict Off
Option Explicit On 
Public Class daldelorBookkeepingSending
    Inherits CaltaVik.AbstractForm
#Region " Windows Form Designer generated code "

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

#End Region

    Public Sub New(ByVal Control As CaltaVik.AbstractControl, ByVal CallForm As Object, ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(Control, CallForm, FormType)
        InitializeComponent()
    End Sub
    Public Sub New(ByVal Control As CaltaVik.AbstractControl)
        MyBase.New(Control)
        InitializeComponent()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

Private Sub daldelorBookkeepingSending_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ErrorProvider.SetError(btnStart, "")
    ' Late bound: the MDI parent keeps the dates of the last run.
    C1DEFrom.Value = CObj(MdiParent).BKSDateFrom
    C1DETo.Value = CObj(MdiParent).BKSDateTo
    ' Starts focus on the "from" date so the range can be edited at once.
    C1DEFrom.Select()

End Sub

Sub daldelorBookkeepingSending_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    ' Saving here means the next opening of this form shows these dates.
    CObj(MdiParent).BKSDateFrom = C1DEFrom.Value
    CObj(MdiParent).BKSDateTo = C1DETo.Value
    Dim h As New Hashtable

    ' DoCommand takes its request as a key/value table, with "Cmd" naming the action.
    h.Add("Cmd", "CloseStatusWnd")
    Control.DoCommand(Me, h)
End Sub
    

End Class
