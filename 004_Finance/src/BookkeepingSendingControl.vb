' Drives a bookkeeping-sending screen as the controller between a daldelorBookkeepingSending view
' and a model picked by bookkeeper type. The StartBookkeepingSending command opens the view and
' builds a model. The DoBookkeepingSending command runs BeforeDoSending, which hides the view,
' shows a shared status window, rebuilds the model and checks the dates; AfterDoSending then
' reports the outcome, can start a DoDeliver step and may open an error list. The model calls
' Update with progress commands that drive the status window. The isValidDate and dirName fields
' carry state from the before-step to the after-step.
Imports System.Runtime.InteropServices
Imports CaltaVik

Public Class BookkeepingSendingControl
    Inherits AbstractControl

    ''' <summary>
    ''' Inclusive year range that ValidateDate accepts; a year of 1799 fails and 1800 passes.
    ''' </summary>
    Private Const MinYear As Integer = 1800
    Private Const MaxYear As Integer = 9999

    ''' <summary>
    ''' Progress window shared by all runs. It is created lazily by InitBksFormBeforeSending or by
    ''' the InitClosing update, so the InitSaving, InitDelivering and PerformStep updates assume one
    ''' of those has already run.
    ''' </summary>
    Private StatusWnd As StatusWindow
    ''' <summary>
    ''' Written by BeforeDoSending and read by AfterDoSending; while it is False, AfterDoSending
    ''' skips all reporting.
    ''' </summary>
    Private isValidDate As Boolean
    ''' <summary>
    ''' Folder chosen by InitModel. AfterDoSending and IsErrorListExist look for hibalista.txt in
    ''' it.
    ''' </summary>
    Private dirName As String

#Region " Public Methods "

    Public Sub New(ByVal CallForm As System.Windows.Forms.Form)
        MyBase.New(CallForm)
    End Sub

#End Region

#Region " Protected methods "

    ''' <summary>
    ''' Runs before the base class handles a command. Any branch that does not return explicitly
    ''' gives the Boolean default, False, including StartBookkeepingSending, CloseStatusWnd and
    ''' unknown commands. DoClosing and DoDeliver return True, and DoBookkeepingSending returns the
    ''' result of BeforeDoSending.
    ''' </summary>
    Protected Overrides Function BeforeDoCommand(ByVal Sender As Object, ByVal Args As System.Collections.Hashtable) As Boolean
        Dim Cmd As String = Args("Cmd")
        If Args.Contains("Cmd") Then
            If Cmd = "StartBookkeepingSending" Then
                StartBookkeepingSending()
            ElseIf Cmd = "DoBookkeepingSending" Then
                Return BeforeDoSending(Sender, Args)
            ElseIf Cmd = "DoClosing" Then
                Return True
            ElseIf Cmd = "DoDeliver" Then
                Return True
            ElseIf Cmd = "CloseStatusWnd" Then
                If Not StatusWnd Is Nothing Then
                    StatusWnd.Show()
                    StatusWnd.Close()
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Only DoBookkeepingSending has an after-step here; the function returns the Boolean default,
    ''' False.
    ''' </summary>
    Protected Overrides Function AfterDoCommand(ByVal Sender As Object, ByVal Args As System.Collections.Hashtable) As Boolean
        Dim Cmd As String = Args("Cmd")
        If Args.Contains("Cmd") Then
            If Cmd = "DoBookkeepingSending" Then
                AfterDoSending(Sender, Args)
            End If
        End If
    End Function

    ''' <summary>
    ''' Observer callback from the model, registered by InitModel through AddObserver. Args is a
    ''' Hashtable whose Cmd key selects the action; Count sets the progress maximum, and StatusText
    ''' sets the message.
    ''' </summary>
    Public Overrides Sub Update(ByVal Args As Object)
        Dim Cmd As String
        Dim frmView As daldelorBookkeepingSending = View
        If DirectCast(Args, System.Collections.Hashtable).Contains("Cmd") Then
            Cmd = DirectCast(Args, System.Collections.Hashtable)("Cmd")
            ' StatusWnd must already exist here, so a model only sends these commands after the
            ' before-step has created the window.
            If Cmd = "InitSaving" Or Cmd = "InitDelivering" Then
                StatusWnd.pbStatus.Value = 0
                StatusWnd.pbStatus.Maximum = DirectCast(Args, System.Collections.Hashtable)("Count")
                StatusWnd.lblMessage.Text = _
                    DirectCast(Args, System.Collections.Hashtable)("StatusText")
                ' DoEvents lets the status window repaint while the model's work keeps the UI
                ' thread busy.
                System.Windows.Forms.Application.DoEvents()
            ElseIf Cmd = "InitClosing" Then
                ' For closing, the view is hidden and the status window is created on demand and
                ' registered through MainForm.FormBirth with the view passed as the second
                ' argument.
                frmView.Hide()
                frmView.Refresh()
                If StatusWnd Is Nothing Then
                    StatusWnd = New StatusWindow
                    DirectCast(View.MdiParent, MainForm).FormBirth(StatusWnd, View)
                End If
                StatusWnd.pbStatus.Value = 0
                StatusWnd.pbStatus.Maximum = DirectCast(Args, System.Collections.Hashtable)("Count")
                StatusWnd.lblMessage.Text = _
                    DirectCast(Args, System.Collections.Hashtable)("StatusText")
                System.Windows.Forms.Application.DoEvents()
            ElseIf Cmd = "ClosingEnded" Then
                If Not StatusWnd Is Nothing Then StatusWnd.Hide()
                frmView.Show()
            ElseIf Cmd = "PerformStep" Then
                StatusWnd.pbStatus.PerformStep()
                System.Windows.Forms.Application.DoEvents()
            ElseIf Cmd = "DeliveredElementsFilled" Then
                ' A nonzero ElementsCount converts to True, so Close is enabled only when
                ' something was delivered.
                frmView.btnClose.Enabled = Args("ElementsCount")
                ' Bound again to the filled list (Mono: a grid bound to the empty list as its rows come shows none).
                frmView.dgDeliveredElements.DataSource = Nothing
                frmView.dgDeliveredElements.DataSource = frmView.ParentView
                ' Mono's grid edits row 0 of an empty list as it is entered (IndexOutOfRange on a click): with no element it takes no input.
                frmView.dgDeliveredElements.Enabled = (Args("ElementsCount") > 0)
            End If
        End If
        frmView = Nothing
    End Sub

#End Region

#Region " Private methods "

    Private Sub StartBookkeepingSending()
        ' Each start builds a new view. InitModel must run after FormBirth because it reads the
        ' view's connection, dataset and date fields.
        View = New daldelorBookkeepingSending(Me)
        View.Text = "Könyvelés feladás"
        CType(CallForm, MainForm).FormBirth(View, Nothing)
        InitModel()
        Dim Args As New System.Collections.Hashtable
        Args.Add("Cmd", "StartBookkeepingSending")
        If Not Model Is Nothing Then Model.DoCommand(Me, Args)
    End Sub

    Private Sub InitModel()
        Dim i As Integer
        Dim frmView As daldelorBookkeepingSending = View

        ' The bookkeeper type read from the database picks the model class. Both Likvid and
        ' Likvid_Malev use the Excel model and the Likvid folder. For any other value no model is
        ' assigned here, and dirName keeps its earlier value.
        i = CaltaVik.Globals.GetBookkeeper(DirectCast(View, daldelorBookkeepingSending).DbConnection)
        Select Case i
            Case BookkeeperType.Likvid
                dirName = "Likvid"
                Model = New BookkeepingSendingExcel(dirName, _
                    frmView.DbConnection, _
                    frmView.BookkeepingDS, _
                    frmView.C1DEFrom.Value, _
                    frmView.C1DETo.Value, _
                    i)
            Case BookkeeperType.Kontir_2000
                dirName = "Kontir"
                Model = New BookkeepingSendingKontir(dirName, _
                    frmView.DbConnection, _
                    frmView.BookkeepingDS, _
                    frmView.C1DEFrom.Value, _
                    frmView.C1DETo.Value)
            Case BookkeeperType.Likvid_Malev
                dirName = "Likvid"
                Model = New BookkeepingSendingExcel(dirName, _
                    frmView.DbConnection, _
                    frmView.BookkeepingDS, _
                    frmView.C1DEFrom.Value, _
                    frmView.C1DETo.Value, _
                    i)
            Case BookkeeperType.DradeBex_Excel
                dirName = "DradeBex"
                Model = New BookkeepingSendingDradeBex(dirName, _
                    frmView.DbConnection, _
                    frmView.BookkeepingDS, _
                    frmView.C1DEFrom.Value, _
                    frmView.C1DETo.Value, _
                    i)
        End Select
        ' Registering as observer is what routes the model's progress commands into Update.
        If Not Model Is Nothing Then Model.AddObserver(Me)
        frmView = Nothing
    End Sub

    Private Sub InitBksFormBeforeSending()
        Dim frmView As daldelorBookkeepingSending = View
        frmView.Hide()
        frmView.Refresh()
        frmView.btnStart.Enabled = False
        ' The window is reused between runs and is attached to the same MDI parent as the view.
        If StatusWnd Is Nothing Then StatusWnd = New StatusWindow
        StatusWnd.MdiParent = frmView.MdiParent

        StatusWnd.lblMessage.Text = "Adatok kigyűjtése folyamatban..."
        StatusWnd.Show()
        StatusWnd.Refresh()
        ' Clears the error from an earlier attempt, so AfterDoSending's check of the error text
        ' reflects only this run.
        frmView.ErrorProvider.SetError(frmView.btnStart, "")
        System.Windows.Forms.Application.DoEvents()
        ' The model is rebuilt on every send so it uses the dates currently shown in the view.
        InitModel()
        frmView = Nothing
    End Sub

    Private Function ValidateDate(ByVal d As Date)
        Return (d.Year >= MinYear And d.Year <= MaxYear)
    End Function

#End Region

#Region " Do sending "

    ''' <summary>
    ''' Runs the preparation first and the date check after it. If a date falls outside the year
    ''' range, the view is restored, the status window is hidden and False is returned. A
    ''' COMException or FileNotFoundException also restores the view and leaves the error on
    ''' btnStart. A missing file only writes its message when no error is already shown. Any other
    ''' exception closes the status window and the view and is thrown again.
    ''' </summary>
    Public Function BeforeDoSending(ByVal Sender As Object, ByVal Args As System.Collections.Hashtable) As Boolean
        Try
            System.Windows.Forms.Application.DoEvents()
            InitBksFormBeforeSending()
            With DirectCast(View, daldelorBookkeepingSending)
                If ValidateDate(.C1DEFrom.Value) And ValidateDate(.C1DETo.Value) Then
                    isValidDate = True
                    Return True
                Else
                    .btnStart.Enabled = True
                    .Show()
                    StatusWnd.Hide()
                    .ErrorProvider.SetError(.btnStart, _
                        "A dátum mezőkben megadott év értékei csak " & MinYear & " és " & MaxYear & " közötti számok lehetnek!")
                    isValidDate = False
                    Return False
                End If
            End With
        Catch exc As Runtime.InteropServices.COMException
            With DirectCast(View, daldelorBookkeepingSending)
                .btnStart.Enabled = True
                .Show()
                StatusWnd.Hide()
                .ErrorProvider.SetError(.btnStart, _
                    "Az excel fájlba nem lehet menteni!")
            End With
        Catch exn As System.IO.FileNotFoundException
            With DirectCast(View, daldelorBookkeepingSending)
                .btnStart.Enabled = True
                .Show()
                StatusWnd.Hide()
                If .ErrorProvider.GetError(.btnStart).Length = 0 Then _
                    .ErrorProvider.SetError(.btnStart, _
                    "A könyvelő program beállításait tartalmazó fájl nem található")
            End With
        Catch exn As Exception
            If Not StatusWnd Is Nothing Then
                StatusWnd.Show()
                StatusWnd.Close()
            End If
            ' The view's Closing handler is called directly with Nothing arguments before Close.
            DirectCast(View, daldelorBookkeepingSending).daldelorBookkeepingSending_Closing(Nothing, Nothing)
            View.Close()
            Throw exn
        End Try
    End Function

    ''' <summary>
    ''' Reports the outcome of the send. Every reporting step depends on isValidDate from the
    ''' before-step.
    ''' </summary>
    Public Sub AfterDoSending(ByVal Sender As Object, ByVal Args As System.Collections.Hashtable)
        Dim ErrorExists As Boolean = False
        Dim FormErrorList As daldelorBookkeepingSendingErrorList
        Try
            With DirectCast(View, daldelorBookkeepingSending)
                If isValidDate Then
                    StatusWnd.Hide()
                    ' On success with IsCloseAfterSend, a Yes answer reuses the same Args with Cmd
                    ' changed to DoDeliver and sends it through the base DoCommand, which reaches
                    ' BeforeDoCommand again.
                    If result Then
                        If DirectCast(Model, BookkeepingSending).IsCloseAfterSend Then
                            If MsgBox("A kigyűjtés befejeződött. A kigyűjtött adatok kerüljenek lezárásra?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Könyvelés feladás") = MsgBoxResult.Yes Then
                                StatusWnd.Show()
                                Args("Cmd") = "DoDeliver"
                                MyBase.DoCommand(Sender, Args)
                            End If
                        End If
                        StatusWnd.Hide()
                        If Not IsErrorListExist() Then
                            MsgBox("A kigyűjtés befejeződött.", MsgBoxStyle.Information, "Könyvelés feladás")
                        Else
                            ' ErrorExists is True only when an error list exists and the user
                            ' chose to view it.
                            ErrorExists = MsgBox("A kigyűjtés befejeződött, de a feladás során keletkeztek hibás tételek." & vbNewLine & _
                                "Kívánja megtekinteni a hibalistát?", MsgBoxStyle.YesNo, "Könyvelés feladás") = MsgBoxResult.Yes
                        End If
                    Else
                        .Show()
                        ' This error text makes the check below keep the view open with btnStart
                        ' re-enabled rather than closing it.
                        .ErrorProvider.SetError(.btnStart, "A megadott időszak nem tartalmaz adatot!")
                    End If
                    .Show()
                    ' With no error shown, the status window and the view are closed. The error
                    ' list form opens only when the file exists and the user asked for it. For
                    ' example, an empty period leaves the view open with its message.
                    If .ErrorProvider.GetError(.btnStart).Length = 0 Then
                        StatusWnd.Show()
                        StatusWnd.Close()
                        If IsErrorListExist() Then
                            If ErrorExists Then
                                FormErrorList = New daldelorBookkeepingSendingErrorList(Me, IO.Path.Combine(dirName, "hibalista.txt"))
                                FormErrorList.MdiParent = View.MdiParent
                                FormErrorList.Show()
                            End If
                        End If
                        .Close()
                    End If
                    .btnStart.Enabled = True
                End If
            End With
        Catch exc As Runtime.InteropServices.COMException
            With DirectCast(View, daldelorBookkeepingSending)
                .btnStart.Enabled = True
                .Show()
                StatusWnd.Hide()
                .ErrorProvider.SetError(.btnStart, _
                    "Az excel fájlba nem lehet menteni!")
            End With
        Catch exn As System.IO.FileNotFoundException
            With DirectCast(View, daldelorBookkeepingSending)
                .btnStart.Enabled = True
                .Show()
                StatusWnd.Hide()
                If .ErrorProvider.GetError(.btnStart).Length = 0 Then _
                    .ErrorProvider.SetError(.btnStart, _
                    "A könyvelő program beállításait tartalmazó fájl nem található")
            End With
        Catch exn As Exception
            If Not StatusWnd Is Nothing Then
                StatusWnd.Show()
                StatusWnd.Close()
            End If
            DirectCast(View, daldelorBookkeepingSending).daldelorBookkeepingSending_Closing(Nothing, Nothing)
            View.Close()
            Throw exn
        End Try
    End Sub

#End Region

#Region " Exception Cetegories "

    ''' <summary>
    ''' Handles only COMException, matched by its full type name, by restoring the view with the
    ''' save error and returning True; any other exception gets the default False.
    ''' </summary>
    Public Overrides Function OnException(ByVal ex As System.Exception) As Boolean
        If ex.GetType.ToString = "System.Runtime.InteropServices.COMException" Then
            With DirectCast(View, daldelorBookkeepingSending)
                .btnStart.Enabled = True
                .Show()
                StatusWnd.Hide()
                .ErrorProvider.SetError(.btnStart, _
                    "Az excel fájlba nem lehet menteni!")
            End With
            Return True
        End If
    End Function

    ''' <summary>
    ''' Checked twice in AfterDoSending: once to choose the completion message, and again before
    ''' opening the list form.
    ''' </summary>
    Private Function IsErrorListExist() As Boolean
        ' The path is relative: "Likvid/hibalista.txt" is resolved against the current working
        ' directory, the same path the error list form opens.
        Return System.IO.File.Exists(IO.Path.Combine(dirName, "hibalista.txt"))
    End Function
#End Region

End Class
