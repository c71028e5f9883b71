''' <summary>
''' Shows the progress of a BSP generation run that a controller drives by sending commands to
''' BeforeDoCommand: InitProgressBar, StepProgressBar, StopProgressBar, GetSupplierTable and Error.
''' InitProgressBar sets the started flag and StopProgressBar clears it, and the Closing handler
''' uses that flag to decide whether closing must be confirmed. An Error command sets isError and
''' closes the form without any prompt.
''' </summary>
Public Class daldelorBSPGenerator
    Inherits CaltaVik.AbstractForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Manual designer code"
    Public Sub New(ByVal Control As CaltaVik.AbstractControl)
        MyBase.New(Control)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub
#End Region

#Region "Variables"
    Private Const ERROR_NO_BSP_RECORD = "Nincsen feldolgozandó BSP rekord!"
#End Region

#Region "Command handling"
    ''' <summary>
    ''' Each command arrives as a Hashtable whose "Cmd" entry picks the case. A missing or unknown
    ''' command does nothing, and the function returns True in every case.
    ''' </summary>
    Public Overrides Function BeforeDoCommand(ByVal sender As Object, ByVal args As System.Collections.Hashtable) As Boolean
        If args.Contains("Cmd") Then
            Select Case CStr(args("Cmd"))
                Case "InitProgressBar"
                    Me.Cursor = Cursors.WaitCursor
                    pb.Maximum = args("Count")
                    pb.Value = 0
                    sbp.Text = args("StatusText")
                    started = True
                    btGenerate.Enabled = False
                    ' A Count of 0 gives Maximum 0, so the generate button shows the no-record
                    ' error instead of clearing it.
                    If pb.Maximum > 0 Then
                        ErrorProvider.SetError(btGenerate, "")
                    Else
                        ErrorProvider.SetError(btGenerate, ERROR_NO_BSP_RECORD)
                    End If
                Case "StepProgressBar"
                    pb.PerformStep()
                    ' DoEvents lets the form repaint and handle clicks, including Close, between
                    ' steps.
                    Application.DoEvents()
                Case "StopProgressBar"
                    Me.Cursor = Cursors.Default
                    sbp.Text = args("StatusText")
                    started = False
                    btGenerate.Enabled = True
                Case "GetSupplierTable"
                    Me.Cursor = Cursors.Default
                    ' The supplier invoices that the model makes go into the screen's table.
                    result = SupplierDS.istSupplier
                Case "Error"
                    ' isError must be set before Close so the Closing handler skips the cancel
                    ' prompt.
                    isError = True
                    Me.Cursor = Cursors.Default
                    Me.Close()
            End Select
        End If
        BeforeDoCommand = True
    End Function
#End Region

#Region "Handlers"

    Private Sub btClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClose.Click
        Me.Close()
    End Sub

    Private Sub daldelorBSPGenerator_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' If a run is under way, a Yes answer sends Cancel to the controller and lets the form
        ' close.
        If Not isError Then
            If started AndAlso MsgBox("Tényleg meg akarja szakítani a feldolgozást?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "BSP feldolgozás") = MsgBoxResult.Yes Then
                Dim command As New Hashtable
                command.Add("Cmd", "Cancel")
                Control.DoCommand(Me, command)
            ElseIf started Then
                ' A No answer during a run keeps the form open and lets the run go on.
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub daldelorBSPGenerator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ErrorProvider.SetError(btGenerate, "")
    End Sub
#End Region

#Region "Privates"
    Private started As Boolean = False
    Private isError As Boolean = False
#End Region
End Class
