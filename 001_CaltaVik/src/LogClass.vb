' Shows each reported exception to the user in a modal ErrorForm, filling its message label,
' details box, affected-form field and an email body. The constructor builds an email template
' holding a %DETAILS% placeholder. Each Log overload replaces that placeholder with the
' exception's full ToString text. The overloads differ in the context they add: a form name, the
' SQL text, or nothing.
Imports CaltaVik.Exceptions
Public Class LogClass


    Public emailsubj As String = "BradeNo Error Report"
    Public emailmsg As String

    ''' <summary>
    ''' Takes the email body, user message and affected form from the exception itself rather than
    ''' from the shared template.
    ''' </summary>
    Public Sub Log(ByVal ex As CaltaVikException)
        Me.Write(ex.Message)
        Dim j As New ErrorForm
        j.affected_form = ex.AffectedForm
        j.emailmsg = ex.Email
        j.emailmsg = j.emailmsg.Replace("%DETAILS%", ex.ToString)
        j.MsgL.Text = ex.UserMessage
        j.DetailTB.Text = ex.ToString
        j.ShowDialog()
    End Sub

    Public Sub Log(ByVal ex As System.Exception, ByVal afrm As String, ByVal sql As String)
        Me.Write(ex.Message)
        Dim j As New ErrorForm
        j.affected_form = afrm
        j.emailmsg = Me.emailmsg
        j.emailmsg = j.emailmsg.Replace("%DETAILS%", ex.ToString)
        ' The template ends with a newline, so this appended SQL block follows the details after a
        ' blank line.
        j.emailmsg += Environment.NewLine + "Az utolsó SQL parancs:" + Environment.NewLine + sql
        j.MsgL.Text = Ex2Msg(ex)
        j.DetailTB.Text = sql + Environment.NewLine + ex.ToString
        j.ShowDialog()
    End Sub

    Public Sub Log(ByVal ex As System.Exception, ByVal afrm As String)
        Me.Write(ex.Message)
        Dim j As New ErrorForm
        j.affected_form = afrm
        j.emailmsg = Me.emailmsg
        j.emailmsg = j.emailmsg.Replace("%DETAILS%", ex.ToString)
        j.MsgL.Text = "Hiba történt!"
        j.DetailTB.Text = Environment.NewLine + ex.ToString
        j.ShowDialog()
    End Sub

    Public Sub Log(ByVal ex As System.Exception)
        Me.Write(ex.Message)
        Dim j As New ErrorForm
        j.affected_form = ""
        j.emailmsg = Me.emailmsg
        j.emailmsg = j.emailmsg.Replace("%DETAILS%", ex.ToString)
        j.MsgL.Text = "Hiba történt!"
        j.DetailTB.Text = Environment.NewLine + ex.ToString
        j.ShowDialog()
    End Sub

    Public Sub Write(ByVal msg As String)
    End Sub

    ''' <summary>
    ''' The template is stored per instance, so each Log call leaves it unchanged.
    ''' </summary>
    Public Sub New()
        Me.emailmsg = "==================" + Environment.NewLine + _
            "BradeNo hibajelentés" + Environment.NewLine + _
            "==================" + Environment.NewLine + _
            Environment.NewLine + "Részletek:" + Environment.NewLine + _
            "%DETAILS%" + Environment.NewLine
        Write("BradeNo logger started")
    End Sub

    Private Function Ex2Msg(ByVal ex As Exception) As String
        ' Compares the runtime type's full name as a string, so only that exact type gets the SQL
        ' message.
        If ex.GetType().ToString().Equals("System.Data.SqlClient.SqlException") Then
            Return "SQL hiba."
        End If
        Return "Ismeretlen hiba történt."
    End Function
End Class
