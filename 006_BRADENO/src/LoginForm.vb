' Shows a login dialog that checks a login and password through a stored procedure and exposes the
' outcome as AuthReady, with the matched User in getUser. The constructor can try an auto-login
' from the config before the form is shown, then blanks the autologin name. A 30-second idle timer
' restarts on every edit or focus change in the text boxes, and when it fires with any text
' present it clears both boxes. OkBTN_Click runs TryLogin and branches on AuthCompleted; only the
' Ok result closes the form with DialogResult.OK.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports CaltaVik
Imports CaltaVik.Globals

Public Class LoginForm
    Inherits System.Windows.Forms.Form

    ' The toggle state of a key as user32's GetKeyState gives it in its low bit (1 = on), read
    ' through Windows Forms, since user32 is not there on every platform.
    Private Shared Function GetKeyState(ByVal nVirtKey As Integer) As Short
        Return IIf(Control.IsKeyLocked(CType(nVirtKey, Keys)), 1, 0)
    End Function

    Private Declare Function GetAsyncKeyState Lib "user32" Alias "GetAsyncKeyState" _
    (ByVal nVirtKey As Integer) As Short
    Private konfig As BradeNoConfig
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so the handler can clear the text boxes
    ''' directly.
    ''' </summary>
    Private idleTimer As New System.Windows.Forms.Timer

    Public Sub New(ByVal k As BradeNoConfig)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        AddHandler idleTimer.Tick, AddressOf TimerEventProcessor

        ' 1000 * 30 = 30,000 ms, so 30 seconds of inactivity.
        idleTimer.Interval = 1000 * 30
        idleTimer.Start()

        konfig = k
        ' The auto-login result lands in AuthCompleted and usr before the form is shown, and no
        ' message is displayed unless an SqlException occurs.
        If konfig.autologin_Login.Length > 0 Then
            TryLogin(konfig.autologin_Login, konfig.GetAutologinPassword)

        End If
        konfig.autologin_Login = ""
    End Sub

    ''' <summary>
    ''' Stays NotDefined if TryLogin catches an SqlException before any result is set; OkBTN_Click
    ''' handles NotDefined the same way as NotAuthorized.
    ''' </summary>
    Private AuthCompleted As Enums.LoginForm.AuthResult = Enums.LoginForm.AuthResult.NotDefined

    Public ReadOnly Property AuthReady() As Enums.LoginForm.AuthResult
        Get
            Return AuthCompleted
        End Get
    End Property

    Private _quit As Boolean = False
    Public ReadOnly Property Quit() As Boolean
        Get
            Return _quit
        End Get
    End Property

    ''' <summary>
    ''' Set whenever the procedure returns a positive id, including the NotActive case, so this can
    ''' be non-Nothing even when the login is refused.
    ''' </summary>
    Private usr As User
    Public ReadOnly Property getUser() As User
        Get
            Return usr
        End Get
    End Property


    Private Sub TimerEventProcessor(ByVal myObject As Object, _
                                            ByVal myEventArgs As System.EventArgs)
        ' Clear and Focus raise TextChanged and GotFocus, which restart the timer themselves; the
        ' final Start again gives a full 30 seconds.
        If LoginTB.Text.Length > 0 Or PasswordTB.Text.Length > 0 Then
            ' Disables the timer.
            idleTimer.Stop()

            LoginTB.Clear()
            PasswordTB.Clear()
            LoginTB.Focus()

            ' Enable the timer
            idleTimer.Start()

        End If
    End Sub

    Private Sub CancelBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub LoginTB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoginTB.TextChanged
        ' Stop followed by Start resets the countdown, because Start alone does not restart an
        ' already running timer.
        idleTimer.Stop()
        idleTimer.Start()
    End Sub
    Private Sub PasswordTB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordTB.TextChanged
        idleTimer.Stop()
        idleTimer.Start()
    End Sub

    Private Sub LoginTB_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoginTB.GotFocus
        idleTimer.Stop()
        LoginTB.SelectAll()
        idleTimer.Start()
    End Sub

    Private Sub PasswordTB_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordTB.GotFocus
        idleTimer.Stop()
        PasswordTB.SelectAll()
        idleTimer.Start()
    End Sub

    Private Sub LoginForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+Alt+B raises the height from the 150 set in Load to 192.
        If e.Control And e.Alt And e.KeyCode = Keys.B Then
            Me.Height = 192
        End If
    End Sub

    ''' <summary>
    ''' Closed fires on every close, including a successful login, so Quit is also true after OK.
    ''' </summary>
    Private Sub LoginForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        _quit = True
        idleTimer.Stop()
    End Sub

    Private Sub LoginForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then idleTimer.Start()
    End Sub

    Private Sub LoginForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the texts that GetMessage returns later in this form.
        Globals.LoadMessages("LoginForm", New System.Data.SqlClient.SqlConnection(Globals.ConnectionString))

        Me.Text = daldelorMain.OfficeName_Client + " iroda"

        Me.Height = 150


        ' Passing Nothing works because the KeyUp handler never reads its event args; this sets
        ' the Caps Lock label when the form opens.
        LoginForm_KeyUp(Me, Nothing)
        Me.BringToFront()
        LoginTB.Focus()
    End Sub

    Private Sub TryLogin(ByVal login As String, ByVal password As String)
        Try
            ' The procedure receives only the hashed login and password, plus the client office
            ' id; the plain login is kept for the User object.
            Dim login_hash As String = Hash2Str(GetDolphyHash(login))
            Dim pass_hash As String = Hash2Str(GetDolphyHash(password))
            Dim sqlQuery As String = "LoginSP " & login_hash & ", " & pass_hash & ", " & daldelorMain.OfficeTechID_Client.ToString

            ' A positive value is the user id, -3 means NotWorktime, and 0 or any other value
            ' means NotAuthorized.
            Dim UserID As Integer = CInt(ExecuteScalar(sqlQuery, Nothing, False))
            If UserID > 0 Then
                usr = New User(UserID, login)

                ' Membership in group 1 or 2 lets an inactive user through; for example, an
                ' inactive user in group 2 still gets Ok.
                If UserIsInGroup(usr.TechId, 1) = True Or UserIsInGroup(usr.TechId, 2) Or usr.Active Then
                    AuthCompleted = Enums.LoginForm.AuthResult.Ok
                Else
                    AuthCompleted = Enums.LoginForm.AuthResult.NotActive
                End If
            Else
                If UserID = -3 Then
                    'nem munkaidő
                    AuthCompleted = Enums.LoginForm.AuthResult.NotWorktime
                Else
                    AuthCompleted = Enums.LoginForm.AuthResult.NotAuthorized
                End If
            End If

        Catch ex As SqlException
            ' The form is disabled while the message box is open, and AuthCompleted keeps its
            ' previous value.
            Me.Enabled = False
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "SQL hiba")
            Me.Enabled = True
            LoginTB.Focus()
        End Try

    End Sub

    Private Sub OkBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBTN.Click
        TryLogin(LoginTB.Text, PasswordTB.Text)

        Select Case AuthCompleted
            Case Enums.LoginForm.AuthResult.NotAuthorized, Enums.LoginForm.AuthResult.NotDefined
                ' Message 339 has {1} replaced by the client office name.
                MsgBox(GetMessage(339).Replace("{1}", daldelorMain.OfficeName_Client), MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, GetMessage(340))
                PasswordTB.Text = "" : PasswordTB.Focus()

            Case Enums.LoginForm.AuthResult.Ok
                Me.DialogResult = DialogResult.OK
                Me.Close()


            Case Enums.LoginForm.AuthResult.NotActive
                MsgBox(GetMessage(358), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, GetMessage(340))
                PasswordTB.Text = "" : PasswordTB.Focus()
            ' Unlike the other failures, this case leaves the password box unchanged.
            Case Enums.LoginForm.AuthResult.NotWorktime
                MsgBox("Csak munkaidőben léphet be.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, GetMessage(340))

        End Select

    End Sub

    Private Sub LoginForm_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Runs on every key release and once from Load, so the label follows Caps Lock while the
        ' user types.
        CapsLockLabel.Visible = (GetKeyState(Keys.CapsLock) = 1)
        'If the least significant bit is 1, the key is toggled. A key, such as the Caps Lock key, is toggled if it is turned on.
        'The key is off and untoggled if the low-order bit is 0. 
    End Sub
End Class
