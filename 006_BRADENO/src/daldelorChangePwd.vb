' Provides a password-change dialog for the logged-in user. On load, it opens the way by building
' a connection from the shared connection string. The set button first requires all three fields
' to be filled. It then compares the hash of the entered old password with the user's stored hash
' and requires both new entries to match. On success it writes the new hash to the user's active
' row, updates the in-memory hash, logs event 102 and closes the form.
Option Explicit On 
Imports CaltaVik.Globals
Imports System.Data.SqlClient


Public Class daldelorChangePwd
    ''' <summary>
    ''' Created in the Load handler, so SetBTN_Click depends on the form having loaded first.
    ''' </summary>
    Dim connection As SqlConnection

    Private Sub CancelBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        Me.Close()
    End Sub

    Private Sub daldelorChangePwd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        connection = New SqlConnection(CaltaVik.Globals.ConnectionString)

        Me.OldPwdTB.Focus()
    End Sub

    Private Sub SetBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBTN.Click
        Dim sSQL As String
        Try
            If OldPwdTB.Text.Length = 0 Or NewPwd1TB.Text.Length = 0 Or NewPwd2TB.Text.Length = 0 Then
                MsgBox("Kérem töltse ki az összes mezőt!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Jelszómódosítás")
                Exit Sub
            End If
            ' Both sides go through Hash2Str, so the check compares strings rather than the raw
            ' hash values.
            If Hash2Str(GetDolphyHash(OldPwdTB.Text)).Equals(Hash2Str(daldelorMain.User_Logged.PasswordHash)) Then
                If NewPwd1TB.Text.Equals(NewPwd2TB.Text) Then
                    ' Only the row with the logged-in user's TechId and user_SysActive=1 is
                    ' updated.
                    sSQL = "UPDATE istUser SET user_Password=" & CaltaVik.Globals.Hash2Str(CaltaVik.Globals.GetDolphyHash(NewPwd1TB.Text)) & _
                     " WHERE user_TechId=" & daldelorMain.User_Logged.TechId.ToString & _
                     " AND user_SysActive=1"
                    CaltaVik.Globals.ExecuteNonQurey(sSQL, connection, False)
                    ' Keeps the session's hash in step with the database, so a second change in
                    ' the same session checks against the new password.
                    daldelorMain.User_Logged.PasswordHash = CaltaVik.Globals.GetDolphyHash(NewPwd1TB.Text)
                    WriteToLog(102, "daldelorChangePwd", "", "", "", "", Nothing)
                    MsgBox("Az új jelszót sikeresen mentettem.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Jelszómódosítás")
                    Me.Close()
                Else
                    MsgBox("Az új jelszó megerősítése nem sikerült.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Jelszómódosítás")
                End If
            Else
                MsgBox("A régi jelszó nem megfelelő.", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Jelszómódosítás")
            End If
        Catch ex As Exception
            ' Any failure in the checks or the update ends here, and the form is left open.
            CaltaVik.Globals.Log(ex, "daldelorChangePwd", sSQL)
        End Try

    End Sub

End Class
